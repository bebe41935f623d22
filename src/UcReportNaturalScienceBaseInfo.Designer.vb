<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcReportNaturalScienceBaseInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.txtSubHeading = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.txtCode2 = New System.Windows.Forms.TextBox()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtTechnicalField = New System.Windows.Forms.TextBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.txtCode1 = New System.Windows.Forms.TextBox()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.txtSubject2 = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblReviewGroup = New System.Windows.Forms.Label()
        Me.txtReviewGroup = New System.Windows.Forms.TextBox()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.txtPlanAndFundName = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.txtSubject1 = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.txtRecTime = New System.Windows.Forms.TextBox()
        Me.txtRecNo = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.lblCountryReviewGroup = New System.Windows.Forms.Label()
        Me.txtCountryReviewGroup = New System.Windows.Forms.TextBox()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.txtEnglishName = New System.Windows.Forms.TextBox()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.txtChineseName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.lblSourceCode = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.lblRecUnitCode = New System.Windows.Forms.Label()
        Me.txtRecUnit = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtStartTime = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.txtComplete = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel49.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel49
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel49, 9)
        Me.Panel49.Controls.Add(Me.txtSubHeading)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.ForeColor = System.Drawing.Color.Black
        Me.Panel49.Location = New System.Drawing.Point(127, 66)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel49.Size = New System.Drawing.Size(572, 30)
        Me.Panel49.TabIndex = 1
        '
        'txtSubHeading
        '
        Me.txtSubHeading.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubHeading.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubHeading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubHeading.Enabled = False
        Me.txtSubHeading.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSubHeading.ForeColor = System.Drawing.Color.Black
        Me.txtSubHeading.Location = New System.Drawing.Point(3, 5)
        Me.txtSubHeading.MaxLength = 70
        Me.txtSubHeading.Multiline = True
        Me.txtSubHeading.Name = "txtSubHeading"
        Me.txtSubHeading.Size = New System.Drawing.Size(566, 20)
        Me.txtSubHeading.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(153, 30)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "所属科学技术领域"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 30)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "任 务 来 源"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 30)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "推 荐 号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 30)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "主 题 词"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel37
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel37, 3)
        Me.Panel37.Controls.Add(Me.Label23)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.ForeColor = System.Drawing.Color.Black
        Me.Panel37.Location = New System.Drawing.Point(519, 97)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(180, 30)
        Me.Panel37.TabIndex = 12
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(6, -4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(167, 39)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "请根据推荐单位分配的推荐号填写"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 61)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "项目名称"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel35, 2)
        Me.Panel35.Controls.Add(Me.txtCode2)
        Me.Panel35.Controls.Add(Me.Panel36)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.ForeColor = System.Drawing.Color.Black
        Me.Panel35.Location = New System.Drawing.Point(604, 210)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel35.Size = New System.Drawing.Size(95, 50)
        Me.Panel35.TabIndex = 7
        '
        'txtCode2
        '
        Me.txtCode2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCode2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCode2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCode2.Enabled = False
        Me.txtCode2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCode2.ForeColor = System.Drawing.Color.Black
        Me.txtCode2.Location = New System.Drawing.Point(3, 15)
        Me.txtCode2.Multiline = True
        Me.txtCode2.Name = "txtCode2"
        Me.txtCode2.ReadOnly = True
        Me.txtCode2.Size = New System.Drawing.Size(89, 20)
        Me.txtCode2.TabIndex = 47
        '
        'Panel36
        '
        Me.Panel36.ForeColor = System.Drawing.Color.Black
        Me.Panel36.Location = New System.Drawing.Point(0, 50)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(30, 50)
        Me.Panel36.TabIndex = 5
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 31)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "项目起止时间"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTechnicalField
        '
        Me.txtTechnicalField.BackColor = System.Drawing.SystemColors.Window
        Me.txtTechnicalField.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTechnicalField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTechnicalField.Enabled = False
        Me.txtTechnicalField.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTechnicalField.ForeColor = System.Drawing.Color.Black
        Me.txtTechnicalField.Location = New System.Drawing.Point(3, 5)
        Me.txtTechnicalField.MaxLength = 100
        Me.txtTechnicalField.Multiline = True
        Me.txtTechnicalField.Name = "txtTechnicalField"
        Me.txtTechnicalField.Size = New System.Drawing.Size(535, 20)
        Me.txtTechnicalField.TabIndex = 10
        '
        'Panel33
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel33, 2)
        Me.Panel33.Controls.Add(Me.txtCode1)
        Me.Panel33.Controls.Add(Me.Panel34)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.ForeColor = System.Drawing.Color.Black
        Me.Panel33.Location = New System.Drawing.Point(604, 159)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel33.Size = New System.Drawing.Size(95, 50)
        Me.Panel33.TabIndex = 6
        '
        'txtCode1
        '
        Me.txtCode1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCode1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCode1.Enabled = False
        Me.txtCode1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCode1.ForeColor = System.Drawing.Color.Black
        Me.txtCode1.Location = New System.Drawing.Point(3, 15)
        Me.txtCode1.Multiline = True
        Me.txtCode1.Name = "txtCode1"
        Me.txtCode1.ReadOnly = True
        Me.txtCode1.Size = New System.Drawing.Size(89, 20)
        Me.txtCode1.TabIndex = 46
        '
        'Panel34
        '
        Me.Panel34.ForeColor = System.Drawing.Color.Black
        Me.Panel34.Location = New System.Drawing.Point(0, 50)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(30, 50)
        Me.Panel34.TabIndex = 5
        '
        'Panel31
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel31, 6)
        Me.Panel31.Controls.Add(Me.txtSubject2)
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.ForeColor = System.Drawing.Color.Black
        Me.Panel31.Location = New System.Drawing.Point(127, 210)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel31.Size = New System.Drawing.Size(391, 50)
        Me.Panel31.TabIndex = 6
        '
        'txtSubject2
        '
        Me.txtSubject2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSubject2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject2.Enabled = False
        Me.txtSubject2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSubject2.ForeColor = System.Drawing.Color.Black
        Me.txtSubject2.Location = New System.Drawing.Point(3, 15)
        Me.txtSubject2.Multiline = True
        Me.txtSubject2.Name = "txtSubject2"
        Me.txtSubject2.ShortcutsEnabled = False
        Me.txtSubject2.Size = New System.Drawing.Size(385, 20)
        Me.txtSubject2.TabIndex = 6
        Me.txtSubject2.Tag = "subject"
        '
        'Panel32
        '
        Me.Panel32.ForeColor = System.Drawing.Color.Black
        Me.Panel32.Location = New System.Drawing.Point(0, 50)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(30, 50)
        Me.Panel32.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 42)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "学科分类名称"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 3)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(370, 261)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(148, 30)
        Me.Panel6.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 30)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "国家奖专业评审组"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReviewGroup
        '
        Me.lblReviewGroup.ForeColor = System.Drawing.Color.Black
        Me.lblReviewGroup.Location = New System.Drawing.Point(151, 8)
        Me.lblReviewGroup.Name = "lblReviewGroup"
        Me.lblReviewGroup.Size = New System.Drawing.Size(47, 12)
        Me.lblReviewGroup.TabIndex = 60
        Me.lblReviewGroup.Visible = False
        '
        'txtReviewGroup
        '
        Me.txtReviewGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtReviewGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReviewGroup.Enabled = False
        Me.txtReviewGroup.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtReviewGroup.ForeColor = System.Drawing.Color.Black
        Me.txtReviewGroup.Location = New System.Drawing.Point(4, 5)
        Me.txtReviewGroup.Multiline = True
        Me.txtReviewGroup.Name = "txtReviewGroup"
        Me.txtReviewGroup.ReadOnly = True
        Me.txtReviewGroup.Size = New System.Drawing.Size(201, 20)
        Me.txtReviewGroup.TabIndex = 8
        Me.txtReviewGroup.Tag = "reviewGroup"
        '
        'Panel50
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel50, 13)
        Me.Panel50.Controls.Add(Me.txtPlanAndFundName)
        Me.Panel50.Controls.Add(Me.Label22)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.ForeColor = System.Drawing.Color.Black
        Me.Panel50.Location = New System.Drawing.Point(4, 354)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(695, 150)
        Me.Panel50.TabIndex = 3
        '
        'txtPlanAndFundName
        '
        Me.txtPlanAndFundName.BackColor = System.Drawing.Color.White
        Me.txtPlanAndFundName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlanAndFundName.Enabled = False
        Me.txtPlanAndFundName.ForeColor = System.Drawing.Color.Black
        Me.txtPlanAndFundName.Location = New System.Drawing.Point(4, 29)
        Me.txtPlanAndFundName.MaxLength = 300
        Me.txtPlanAndFundName.Multiline = True
        Me.txtPlanAndFundName.Name = "txtPlanAndFundName"
        Me.txtPlanAndFundName.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPlanAndFundName.Size = New System.Drawing.Size(688, 118)
        Me.txtPlanAndFundName.TabIndex = 12
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.Location = New System.Drawing.Point(4, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(334, 16)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "具体计划、基金名称和编号：（限300字）"
        '
        'txtSource
        '
        Me.txtSource.AllowDrop = True
        Me.txtSource.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSource.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSource.Enabled = False
        Me.txtSource.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSource.ForeColor = System.Drawing.Color.Black
        Me.txtSource.Location = New System.Drawing.Point(3, 5)
        Me.txtSource.Multiline = True
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.Size = New System.Drawing.Size(535, 20)
        Me.txtSource.TabIndex = 11
        Me.txtSource.Tag = "source"
        '
        'txtSubject1
        '
        Me.txtSubject1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubject1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject1.Enabled = False
        Me.txtSubject1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSubject1.ForeColor = System.Drawing.Color.Black
        Me.txtSubject1.Location = New System.Drawing.Point(3, 15)
        Me.txtSubject1.Multiline = True
        Me.txtSubject1.Name = "txtSubject1"
        Me.txtSubject1.ReadOnly = True
        Me.txtSubject1.Size = New System.Drawing.Size(385, 20)
        Me.txtSubject1.TabIndex = 5
        Me.txtSubject1.Tag = "subject"
        '
        'Panel30
        '
        Me.Panel30.ForeColor = System.Drawing.Color.Black
        Me.Panel30.Location = New System.Drawing.Point(0, 50)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(30, 50)
        Me.Panel30.TabIndex = 5
        '
        'txtRecTime
        '
        Me.txtRecTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecTime.Enabled = False
        Me.txtRecTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRecTime.ForeColor = System.Drawing.Color.Black
        Me.txtRecTime.Location = New System.Drawing.Point(3, 5)
        Me.txtRecTime.MaxLength = 10
        Me.txtRecTime.Multiline = True
        Me.txtRecTime.Name = "txtRecTime"
        Me.txtRecTime.ShortcutsEnabled = False
        Me.txtRecTime.Size = New System.Drawing.Size(89, 20)
        Me.txtRecTime.TabIndex = 7
        '
        'txtRecNo
        '
        Me.txtRecNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecNo.Enabled = False
        Me.txtRecNo.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRecNo.ForeColor = System.Drawing.Color.Black
        Me.txtRecNo.Location = New System.Drawing.Point(3, 5)
        Me.txtRecNo.MaxLength = 8
        Me.txtRecNo.Multiline = True
        Me.txtRecNo.Name = "txtRecNo"
        Me.txtRecNo.Size = New System.Drawing.Size(385, 20)
        Me.txtRecNo.TabIndex = 3
        '
        'Panel25
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel25, 3)
        Me.Panel25.Controls.Add(Me.lblCountryReviewGroup)
        Me.Panel25.Controls.Add(Me.txtCountryReviewGroup)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.ForeColor = System.Drawing.Color.Black
        Me.Panel25.Location = New System.Drawing.Point(519, 261)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel25.Size = New System.Drawing.Size(180, 30)
        Me.Panel25.TabIndex = 10
        '
        'lblCountryReviewGroup
        '
        Me.lblCountryReviewGroup.ForeColor = System.Drawing.Color.Black
        Me.lblCountryReviewGroup.Location = New System.Drawing.Point(113, 7)
        Me.lblCountryReviewGroup.Name = "lblCountryReviewGroup"
        Me.lblCountryReviewGroup.Size = New System.Drawing.Size(47, 12)
        Me.lblCountryReviewGroup.TabIndex = 61
        Me.lblCountryReviewGroup.Visible = False
        '
        'txtCountryReviewGroup
        '
        Me.txtCountryReviewGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCountryReviewGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountryReviewGroup.Enabled = False
        Me.txtCountryReviewGroup.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCountryReviewGroup.ForeColor = System.Drawing.Color.Black
        Me.txtCountryReviewGroup.Location = New System.Drawing.Point(3, 5)
        Me.txtCountryReviewGroup.Multiline = True
        Me.txtCountryReviewGroup.Name = "txtCountryReviewGroup"
        Me.txtCountryReviewGroup.ReadOnly = True
        Me.txtCountryReviewGroup.Size = New System.Drawing.Size(165, 20)
        Me.txtCountryReviewGroup.TabIndex = 9
        Me.txtCountryReviewGroup.Tag = "countryReviewGroup"
        '
        'Panel48
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel48, 9)
        Me.Panel48.Controls.Add(Me.txtEnglishName)
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel48.ForeColor = System.Drawing.Color.Black
        Me.Panel48.Location = New System.Drawing.Point(127, 35)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel48.Size = New System.Drawing.Size(572, 30)
        Me.Panel48.TabIndex = 1
        '
        'txtEnglishName
        '
        Me.txtEnglishName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEnglishName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEnglishName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEnglishName.Enabled = False
        Me.txtEnglishName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtEnglishName.ForeColor = System.Drawing.Color.Black
        Me.txtEnglishName.Location = New System.Drawing.Point(3, 5)
        Me.txtEnglishName.MaxLength = 200
        Me.txtEnglishName.Multiline = True
        Me.txtEnglishName.Name = "txtEnglishName"
        Me.txtEnglishName.Size = New System.Drawing.Size(566, 20)
        Me.txtEnglishName.TabIndex = 1
        '
        'Panel46
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel46, 2)
        Me.Panel46.Controls.Add(Me.Label3)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.ForeColor = System.Drawing.Color.Black
        Me.Panel46.Location = New System.Drawing.Point(60, 35)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(66, 30)
        Me.Panel46.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 30)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "英文名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel47
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel47, 9)
        Me.Panel47.Controls.Add(Me.txtChineseName)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.ForeColor = System.Drawing.Color.Black
        Me.Panel47.Location = New System.Drawing.Point(127, 4)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel47.Size = New System.Drawing.Size(572, 30)
        Me.Panel47.TabIndex = 1
        '
        'txtChineseName
        '
        Me.txtChineseName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChineseName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtChineseName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtChineseName.Enabled = False
        Me.txtChineseName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtChineseName.ForeColor = System.Drawing.Color.Black
        Me.txtChineseName.Location = New System.Drawing.Point(3, 5)
        Me.txtChineseName.MaxLength = 60
        Me.txtChineseName.Multiline = True
        Me.txtChineseName.Name = "txtChineseName"
        Me.txtChineseName.Size = New System.Drawing.Size(566, 20)
        Me.txtChineseName.TabIndex = 55
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(9, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 45)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "注：有三级学科必须填写三级学科"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel45
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel45, 2)
        Me.Panel45.Controls.Add(Me.Label2)
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel45.ForeColor = System.Drawing.Color.Black
        Me.Panel45.Location = New System.Drawing.Point(60, 4)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(66, 30)
        Me.Panel45.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "中文名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(522, 159)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(78, 50)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "代码"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(522, 210)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 50)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "代码"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 30)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "学 科 评 审 组"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel20, 8)
        Me.Panel20.Controls.Add(Me.txtTechnicalField)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.ForeColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(158, 292)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel20.Size = New System.Drawing.Size(541, 30)
        Me.Panel20.TabIndex = 9
        '
        'Panel11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel11, 4)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(4, 323)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(153, 30)
        Me.Panel11.TabIndex = 2
        '
        'Panel10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel10, 4)
        Me.Panel10.Controls.Add(Me.Label15)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.ForeColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(4, 292)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(153, 30)
        Me.Panel10.TabIndex = 2
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(4, 97)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(122, 30)
        Me.Panel3.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(522, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 30)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "推荐时间"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 3)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.ForeColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(4, 128)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(122, 30)
        Me.Panel4.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 30)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "推荐单位"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel1, 2)
        Me.Panel1.Size = New System.Drawing.Size(55, 61)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(4, 66)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(122, 30)
        Me.Panel2.TabIndex = 1
        '
        'Panel7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel7, 2)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.ForeColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(4, 159)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel7, 2)
        Me.Panel7.Size = New System.Drawing.Size(91, 101)
        Me.Panel7.TabIndex = 3
        '
        'Panel8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel8, 4)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.ForeColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(4, 261)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(153, 30)
        Me.Panel8.TabIndex = 4
        '
        'Panel12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel12, 4)
        Me.Panel12.Controls.Add(Me.Label18)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(4, 505)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(153, 31)
        Me.Panel12.TabIndex = 5
        '
        'Panel18
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel18, 2)
        Me.Panel18.Controls.Add(Me.lblReviewGroup)
        Me.Panel18.Controls.Add(Me.txtReviewGroup)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.ForeColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(158, 261)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel18.Size = New System.Drawing.Size(211, 30)
        Me.Panel18.TabIndex = 8
        '
        'Panel22
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel22, 6)
        Me.Panel22.Controls.Add(Me.txtRecNo)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.ForeColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(127, 97)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel22.Size = New System.Drawing.Size(391, 30)
        Me.Panel22.TabIndex = 10
        '
        'Panel21
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel21, 8)
        Me.Panel21.Controls.Add(Me.lblSourceCode)
        Me.Panel21.Controls.Add(Me.txtSource)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.ForeColor = System.Drawing.Color.Black
        Me.Panel21.Location = New System.Drawing.Point(158, 323)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel21.Size = New System.Drawing.Size(541, 30)
        Me.Panel21.TabIndex = 9
        '
        'lblSourceCode
        '
        Me.lblSourceCode.ForeColor = System.Drawing.Color.Black
        Me.lblSourceCode.Location = New System.Drawing.Point(478, 7)
        Me.lblSourceCode.Name = "lblSourceCode"
        Me.lblSourceCode.Size = New System.Drawing.Size(47, 12)
        Me.lblSourceCode.TabIndex = 65
        Me.lblSourceCode.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel25, 9, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 6, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel50, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel49, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel48, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel47, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel46, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel45, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 9, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel37, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel35, 10, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel33, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel31, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel23, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel20, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel12, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel21, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel22, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel29, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 7, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 9, 11)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(703, 540)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel23, 6)
        Me.Panel23.Controls.Add(Me.lblRecUnitCode)
        Me.Panel23.Controls.Add(Me.txtRecUnit)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.ForeColor = System.Drawing.Color.Black
        Me.Panel23.Location = New System.Drawing.Point(127, 128)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel23.Size = New System.Drawing.Size(391, 30)
        Me.Panel23.TabIndex = 11
        '
        'lblRecUnitCode
        '
        Me.lblRecUnitCode.ForeColor = System.Drawing.Color.Black
        Me.lblRecUnitCode.Location = New System.Drawing.Point(341, 9)
        Me.lblRecUnitCode.Name = "lblRecUnitCode"
        Me.lblRecUnitCode.Size = New System.Drawing.Size(47, 12)
        Me.lblRecUnitCode.TabIndex = 63
        Me.lblRecUnitCode.Visible = False
        '
        'txtRecUnit
        '
        Me.txtRecUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecUnit.Enabled = False
        Me.txtRecUnit.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRecUnit.ForeColor = System.Drawing.Color.Black
        Me.txtRecUnit.Location = New System.Drawing.Point(3, 5)
        Me.txtRecUnit.Multiline = True
        Me.txtRecUnit.Name = "txtRecUnit"
        Me.txtRecUnit.ReadOnly = True
        Me.txtRecUnit.Size = New System.Drawing.Size(385, 20)
        Me.txtRecUnit.TabIndex = 4
        Me.txtRecUnit.Tag = "recUnit"
        '
        'Panel29
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel29, 6)
        Me.Panel29.Controls.Add(Me.txtSubject1)
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.ForeColor = System.Drawing.Color.Black
        Me.Panel29.Location = New System.Drawing.Point(127, 159)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel29.Size = New System.Drawing.Size(391, 50)
        Me.Panel29.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(99, 159)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 50)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(99, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 50)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel9, 2)
        Me.Panel9.Controls.Add(Me.txtRecTime)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(604, 128)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel9.Size = New System.Drawing.Size(95, 30)
        Me.Panel9.TabIndex = 57
        '
        'Panel5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel5, 3)
        Me.Panel5.Controls.Add(Me.Label21)
        Me.Panel5.Controls.Add(Me.txtStartTime)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(158, 505)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(272, 31)
        Me.Panel5.TabIndex = 28
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(3, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 20)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "起始："
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStartTime
        '
        Me.txtStartTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtStartTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStartTime.Enabled = False
        Me.txtStartTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtStartTime.ForeColor = System.Drawing.Color.Black
        Me.txtStartTime.Location = New System.Drawing.Point(69, 6)
        Me.txtStartTime.MaxLength = 10
        Me.txtStartTime.Multiline = True
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.ShortcutsEnabled = False
        Me.txtStartTime.Size = New System.Drawing.Size(175, 22)
        Me.txtStartTime.TabIndex = 13
        '
        'Label14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label14, 2)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(434, 505)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 31)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "完成："
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel14, 3)
        Me.Panel14.Controls.Add(Me.txtComplete)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.ForeColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(519, 505)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel14.Size = New System.Drawing.Size(180, 31)
        Me.Panel14.TabIndex = 67
        '
        'txtComplete
        '
        Me.txtComplete.BackColor = System.Drawing.SystemColors.Window
        Me.txtComplete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtComplete.Enabled = False
        Me.txtComplete.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtComplete.ForeColor = System.Drawing.Color.Black
        Me.txtComplete.Location = New System.Drawing.Point(7, 5)
        Me.txtComplete.MaxLength = 10
        Me.txtComplete.Multiline = True
        Me.txtComplete.Name = "txtComplete"
        Me.txtComplete.ShortcutsEnabled = False
        Me.txtComplete.Size = New System.Drawing.Size(146, 22)
        Me.txtComplete.TabIndex = 14
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel13.ForeColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(19, 10)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(703, 540)
        Me.Panel13.TabIndex = 3
        '
        'UcReportNaturalScienceBaseInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.Panel13)
        Me.Name = "UcReportNaturalScienceBaseInfo"
        Me.Size = New System.Drawing.Size(717, 359)
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents lblCountryReviewGroup As System.Windows.Forms.Label
    Friend WithEvents txtCountryReviewGroup As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents txtPlanAndFundName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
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
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents txtCode2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents txtCode1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents txtSubject2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents txtTechnicalField As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents lblReviewGroup As System.Windows.Forms.Label
    Friend WithEvents txtReviewGroup As System.Windows.Forms.TextBox
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents txtRecNo As System.Windows.Forms.TextBox
    Friend WithEvents txtRecTime As System.Windows.Forms.TextBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents txtSubject1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSubHeading As System.Windows.Forms.TextBox
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents txtRecUnit As System.Windows.Forms.TextBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtStartTime As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtComplete As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblRecUnitCode As System.Windows.Forms.Label
    Friend WithEvents lblSourceCode As System.Windows.Forms.Label
End Class

Partial Class UcReportTechnologyProgressBaseInfo
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.txtSubject2 = New System.Windows.Forms.TextBox
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.lblPublishCode = New System.Windows.Forms.Label
        Me.txtPublish = New System.Windows.Forms.TextBox
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.txtCode2 = New System.Windows.Forms.TextBox
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.txtCode1 = New System.Windows.Forms.TextBox
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.txtWarrant = New System.Windows.Forms.TextBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.lblRecUnitCode = New System.Windows.Forms.Label
        Me.txtRecUnit = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.txtTechnicalField = New System.Windows.Forms.TextBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.lblIndustryCode = New System.Windows.Forms.Label
        Me.txtIndustry = New System.Windows.Forms.TextBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.txtComplete = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.txtStartTime = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.lblCountryReviewGroup = New System.Windows.Forms.Label
        Me.txtCountryReviewGroup = New System.Windows.Forms.TextBox
        Me.txtSubject1 = New System.Windows.Forms.TextBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.pnlStandard = New System.Windows.Forms.Panel
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.txtOtherPropertyRights = New System.Windows.Forms.TextBox
        Me.txtEnterpriseStandard = New System.Windows.Forms.TextBox
        Me.txtLocalStandard = New System.Windows.Forms.TextBox
        Me.txtOccupationStandard = New System.Windows.Forms.TextBox
        Me.txtNationalStandard = New System.Windows.Forms.TextBox
        Me.txtInternationalStandard = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtPlanAndFundName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Panel49 = New System.Windows.Forms.Panel
        Me.txtSubHeading = New System.Windows.Forms.TextBox
        Me.txtRecTime = New System.Windows.Forms.TextBox
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Panel48 = New System.Windows.Forms.Panel
        Me.txtEnglishName = New System.Windows.Forms.TextBox
        Me.Panel47 = New System.Windows.Forms.Panel
        Me.txtChineseName = New System.Windows.Forms.TextBox
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.txtSecretDate = New System.Windows.Forms.TextBox
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.txtSecReviewMechanism = New System.Windows.Forms.TextBox
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.nudSecrecyTerm = New System.Windows.Forms.NumericUpDown
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.lblSecrecyLevelCode = New System.Windows.Forms.Label
        Me.txtSecrecyLevel = New System.Windows.Forms.TextBox
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.lblReviewGroup = New System.Windows.Forms.Label
        Me.txtReviewGroup = New System.Windows.Forms.TextBox
        Me.txtRecNo = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.lblSourceCode = New System.Windows.Forms.Label
        Me.txtSource = New System.Windows.Forms.TextBox
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.lblAwardClsCode = New System.Windows.Forms.Label
        Me.txtAwardCls = New System.Windows.Forms.TextBox
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel54 = New System.Windows.Forms.Panel
        Me.txtPropertyRight = New System.Windows.Forms.TextBox
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.Panel38.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.pnlStandard.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel43.SuspendLayout()
        CType(Me.nudSecrecyTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel41.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel38
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel38, 2)
        Me.Panel38.Controls.Add(Me.Label31)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(459, 125)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(122, 30)
        Me.Panel38.TabIndex = 12
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(122, 30)
        Me.Label31.TabIndex = 12
        Me.Label31.Text = "定密日期"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(147, 24)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "学 科 评 审 组"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Panel31
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel31, 6)
        Me.Panel31.Controls.Add(Me.txtSubject2)
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(124, 269)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel31.Size = New System.Drawing.Size(397, 50)
        Me.Panel31.TabIndex = 6
        '
        'txtSubject2
        '
        Me.txtSubject2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSubject2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject2.Enabled = False
        Me.txtSubject2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSubject2.Location = New System.Drawing.Point(3, 15)
        Me.txtSubject2.Multiline = True
        Me.txtSubject2.Name = "txtSubject2"
        Me.txtSubject2.ReadOnly = True
        Me.txtSubject2.ShortcutsEnabled = False
        Me.txtSubject2.Size = New System.Drawing.Size(391, 20)
        Me.txtSubject2.TabIndex = 48
        Me.txtSubject2.Tag = "subject"
        '
        'Panel32
        '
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
        Me.Label9.Location = New System.Drawing.Point(7, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 51)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "学科分类名称"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel28, 2)
        Me.Panel28.Controls.Add(Me.lblPublishCode)
        Me.Panel28.Controls.Add(Me.txtPublish)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(367, 156)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel28, 2)
        Me.Panel28.Size = New System.Drawing.Size(91, 61)
        Me.Panel28.TabIndex = 11
        '
        'lblPublishCode
        '
        Me.lblPublishCode.Location = New System.Drawing.Point(28, 24)
        Me.lblPublishCode.Name = "lblPublishCode"
        Me.lblPublishCode.Size = New System.Drawing.Size(34, 12)
        Me.lblPublishCode.TabIndex = 65
        Me.lblPublishCode.Visible = False
        '
        'txtPublish
        '
        Me.txtPublish.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPublish.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPublish.Enabled = False
        Me.txtPublish.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPublish.Location = New System.Drawing.Point(3, 20)
        Me.txtPublish.Multiline = True
        Me.txtPublish.Name = "txtPublish"
        Me.txtPublish.ReadOnly = True
        Me.txtPublish.Size = New System.Drawing.Size(81, 20)
        Me.txtPublish.TabIndex = 40
        Me.txtPublish.Tag = "yesOrNo"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label24)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(286, 156)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel27, 2)
        Me.Panel27.Size = New System.Drawing.Size(80, 61)
        Me.Panel27.TabIndex = 11
        '
        'Label24
        '
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 61)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "项目名称可否公布"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel26, 3)
        Me.Panel26.Controls.Add(Me.Label23)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(286, 94)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel26, 2)
        Me.Panel26.Size = New System.Drawing.Size(172, 61)
        Me.Panel26.TabIndex = 11
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(16, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(134, 45)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "请根据推荐单位分配的推荐号填写"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel35
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel35, 2)
        Me.Panel35.Controls.Add(Me.txtCode2)
        Me.Panel35.Controls.Add(Me.Panel36)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(582, 269)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel35.Size = New System.Drawing.Size(120, 50)
        Me.Panel35.TabIndex = 7
        '
        'txtCode2
        '
        Me.txtCode2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCode2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCode2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCode2.Enabled = False
        Me.txtCode2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCode2.Location = New System.Drawing.Point(3, 15)
        Me.txtCode2.Multiline = True
        Me.txtCode2.Name = "txtCode2"
        Me.txtCode2.ReadOnly = True
        Me.txtCode2.Size = New System.Drawing.Size(114, 20)
        Me.txtCode2.TabIndex = 47
        '
        'Panel36
        '
        Me.Panel36.Location = New System.Drawing.Point(0, 50)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(30, 50)
        Me.Panel36.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(153, 33)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "授权发明专利(项)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel37
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel37, 2)
        Me.Panel37.Controls.Add(Me.Label32)
        Me.Panel37.Location = New System.Drawing.Point(459, 94)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(120, 30)
        Me.Panel37.TabIndex = 12
        '
        'Label32
        '
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 30)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "项目密级"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel33
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel33, 2)
        Me.Panel33.Controls.Add(Me.txtCode1)
        Me.Panel33.Controls.Add(Me.Panel34)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(582, 218)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel33.Size = New System.Drawing.Size(120, 50)
        Me.Panel33.TabIndex = 6
        '
        'txtCode1
        '
        Me.txtCode1.BackColor = System.Drawing.SystemColors.Window
        Me.txtCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCode1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCode1.Enabled = False
        Me.txtCode1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCode1.Location = New System.Drawing.Point(3, 15)
        Me.txtCode1.Multiline = True
        Me.txtCode1.Name = "txtCode1"
        Me.txtCode1.ReadOnly = True
        Me.txtCode1.Size = New System.Drawing.Size(114, 20)
        Me.txtCode1.TabIndex = 46
        '
        'Panel34
        '
        Me.Panel34.Location = New System.Drawing.Point(0, 50)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(30, 50)
        Me.Panel34.TabIndex = 5
        '
        'txtWarrant
        '
        Me.txtWarrant.BackColor = System.Drawing.SystemColors.Window
        Me.txtWarrant.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWarrant.Enabled = False
        Me.txtWarrant.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWarrant.Location = New System.Drawing.Point(5, 7)
        Me.txtWarrant.Multiline = True
        Me.txtWarrant.Name = "txtWarrant"
        Me.txtWarrant.ShortcutsEnabled = False
        Me.txtWarrant.Size = New System.Drawing.Size(206, 20)
        Me.txtWarrant.TabIndex = 55
        '
        'Panel23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel23, 2)
        Me.Panel23.Controls.Add(Me.lblRecUnitCode)
        Me.Panel23.Controls.Add(Me.txtRecUnit)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(124, 125)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel23.Size = New System.Drawing.Size(161, 30)
        Me.Panel23.TabIndex = 11
        '
        'lblRecUnitCode
        '
        Me.lblRecUnitCode.Location = New System.Drawing.Point(108, 9)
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
        Me.txtRecUnit.Location = New System.Drawing.Point(3, 5)
        Me.txtRecUnit.Multiline = True
        Me.txtRecUnit.Name = "txtRecUnit"
        Me.txtRecUnit.ReadOnly = True
        Me.txtRecUnit.Size = New System.Drawing.Size(155, 20)
        Me.txtRecUnit.TabIndex = 39
        Me.txtRecUnit.Tag = "recUnit"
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
        'Panel20
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel20, 8)
        Me.Panel20.Controls.Add(Me.txtTechnicalField)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(155, 382)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel20.Size = New System.Drawing.Size(547, 30)
        Me.Panel20.TabIndex = 9
        '
        'txtTechnicalField
        '
        Me.txtTechnicalField.BackColor = System.Drawing.SystemColors.Window
        Me.txtTechnicalField.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTechnicalField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTechnicalField.Enabled = False
        Me.txtTechnicalField.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTechnicalField.Location = New System.Drawing.Point(3, 5)
        Me.txtTechnicalField.MaxLength = 100
        Me.txtTechnicalField.Multiline = True
        Me.txtTechnicalField.Name = "txtTechnicalField"
        Me.txtTechnicalField.Size = New System.Drawing.Size(541, 20)
        Me.txtTechnicalField.TabIndex = 51
        '
        'Panel19
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel19, 8)
        Me.Panel19.Controls.Add(Me.lblIndustryCode)
        Me.Panel19.Controls.Add(Me.txtIndustry)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(155, 351)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel19.Size = New System.Drawing.Size(547, 30)
        Me.Panel19.TabIndex = 9
        '
        'lblIndustryCode
        '
        Me.lblIndustryCode.Location = New System.Drawing.Point(486, 10)
        Me.lblIndustryCode.Name = "lblIndustryCode"
        Me.lblIndustryCode.Size = New System.Drawing.Size(47, 12)
        Me.lblIndustryCode.TabIndex = 65
        Me.lblIndustryCode.Visible = False
        '
        'txtIndustry
        '
        Me.txtIndustry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtIndustry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIndustry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIndustry.Enabled = False
        Me.txtIndustry.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtIndustry.Location = New System.Drawing.Point(3, 5)
        Me.txtIndustry.Multiline = True
        Me.txtIndustry.Name = "txtIndustry"
        Me.txtIndustry.ReadOnly = True
        Me.txtIndustry.Size = New System.Drawing.Size(541, 20)
        Me.txtIndustry.TabIndex = 50
        Me.txtIndustry.Tag = "industry"
        '
        'Panel17
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel17, 5)
        Me.Panel17.Controls.Add(Me.txtComplete)
        Me.Panel17.Controls.Add(Me.Label26)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(396, 629)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(306, 40)
        Me.Panel17.TabIndex = 2
        '
        'txtComplete
        '
        Me.txtComplete.BackColor = System.Drawing.SystemColors.Window
        Me.txtComplete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtComplete.Enabled = False
        Me.txtComplete.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtComplete.Location = New System.Drawing.Point(62, 10)
        Me.txtComplete.MaxLength = 10
        Me.txtComplete.Multiline = True
        Me.txtComplete.Name = "txtComplete"
        Me.txtComplete.ShortcutsEnabled = False
        Me.txtComplete.Size = New System.Drawing.Size(232, 20)
        Me.txtComplete.TabIndex = 59
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(6, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(52, 20)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "完成:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel15, 3)
        Me.Panel15.Controls.Add(Me.txtStartTime)
        Me.Panel15.Controls.Add(Me.Label21)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(155, 629)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(240, 40)
        Me.Panel15.TabIndex = 2
        '
        'txtStartTime
        '
        Me.txtStartTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtStartTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStartTime.Enabled = False
        Me.txtStartTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtStartTime.Location = New System.Drawing.Point(53, 10)
        Me.txtStartTime.MaxLength = 10
        Me.txtStartTime.Multiline = True
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.ShortcutsEnabled = False
        Me.txtStartTime.Size = New System.Drawing.Size(158, 20)
        Me.txtStartTime.TabIndex = 57
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(-3, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 20)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "起始:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel13, 4)
        Me.Panel13.Controls.Add(Me.Label18)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(1, 629)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(153, 40)
        Me.Panel13.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 40)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "项目起止时间"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel11, 4)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(1, 413)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel11.Size = New System.Drawing.Size(153, 30)
        Me.Panel11.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 24)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "任 务 来 源"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel5, 3)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(1, 156)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(122, 30)
        Me.Panel5.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 30)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "推荐时间"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel1, 2)
        Me.Panel1.Size = New System.Drawing.Size(54, 59)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 59)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "项目名称"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(147, 24)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "所属国民经济行业"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(3, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(147, 24)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "所属科学技术领域"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel9, 4)
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(1, 351)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel9.Size = New System.Drawing.Size(153, 30)
        Me.Panel9.TabIndex = 2
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 94)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(122, 30)
        Me.Panel3.TabIndex = 2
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
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 63)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(122, 30)
        Me.Panel2.TabIndex = 1
        '
        'Panel14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel14, 3)
        Me.Panel14.Controls.Add(Me.txtWarrant)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(155, 595)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(240, 33)
        Me.Panel14.TabIndex = 6
        '
        'Panel8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel8, 4)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(1, 320)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel8.Size = New System.Drawing.Size(153, 30)
        Me.Panel8.TabIndex = 4
        '
        'Panel7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel7, 2)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 218)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel7, 2)
        Me.Panel7.Size = New System.Drawing.Size(91, 101)
        Me.Panel7.TabIndex = 3
        '
        'Panel12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel12, 4)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(1, 595)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(153, 33)
        Me.Panel12.TabIndex = 5
        '
        'Panel25
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel25, 3)
        Me.Panel25.Controls.Add(Me.lblCountryReviewGroup)
        Me.Panel25.Controls.Add(Me.txtCountryReviewGroup)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(522, 320)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel25.Size = New System.Drawing.Size(180, 30)
        Me.Panel25.TabIndex = 10
        '
        'lblCountryReviewGroup
        '
        Me.lblCountryReviewGroup.Location = New System.Drawing.Point(121, 7)
        Me.lblCountryReviewGroup.Name = "lblCountryReviewGroup"
        Me.lblCountryReviewGroup.Size = New System.Drawing.Size(47, 12)
        Me.lblCountryReviewGroup.TabIndex = 61
        Me.lblCountryReviewGroup.Visible = False
        '
        'txtCountryReviewGroup
        '
        Me.txtCountryReviewGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCountryReviewGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountryReviewGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCountryReviewGroup.Enabled = False
        Me.txtCountryReviewGroup.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCountryReviewGroup.Location = New System.Drawing.Point(3, 5)
        Me.txtCountryReviewGroup.Multiline = True
        Me.txtCountryReviewGroup.Name = "txtCountryReviewGroup"
        Me.txtCountryReviewGroup.ReadOnly = True
        Me.txtCountryReviewGroup.Size = New System.Drawing.Size(174, 20)
        Me.txtCountryReviewGroup.TabIndex = 50
        Me.txtCountryReviewGroup.Tag = "countryReviewGroup"
        '
        'txtSubject1
        '
        Me.txtSubject1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubject1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject1.Enabled = False
        Me.txtSubject1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSubject1.Location = New System.Drawing.Point(3, 15)
        Me.txtSubject1.Multiline = True
        Me.txtSubject1.Name = "txtSubject1"
        Me.txtSubject1.ReadOnly = True
        Me.txtSubject1.Size = New System.Drawing.Size(391, 20)
        Me.txtSubject1.TabIndex = 45
        Me.txtSubject1.Tag = "subject"
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 3)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(367, 320)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(154, 30)
        Me.Panel6.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 30)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "国家奖专业评审组"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel50
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel50, 13)
        Me.Panel50.Controls.Add(Me.pnlStandard)
        Me.Panel50.Controls.Add(Me.txtPlanAndFundName)
        Me.Panel50.Controls.Add(Me.Label22)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel50.Location = New System.Drawing.Point(1, 444)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(701, 150)
        Me.Panel50.TabIndex = 3
        '
        'pnlStandard
        '
        Me.pnlStandard.BackColor = System.Drawing.SystemColors.Control
        Me.pnlStandard.Controls.Add(Me.TableLayoutPanel8)
        Me.pnlStandard.Location = New System.Drawing.Point(337, 29)
        Me.pnlStandard.Name = "pnlStandard"
        Me.pnlStandard.Size = New System.Drawing.Size(362, 118)
        Me.pnlStandard.TabIndex = 56
        Me.pnlStandard.Visible = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 4
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.txtOtherPropertyRights, 3, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.txtEnterpriseStandard, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.txtLocalStandard, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.txtOccupationStandard, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.txtNationalStandard, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.txtInternationalStandard, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label34, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label36, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label37, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label38, 2, 2)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(362, 118)
        Me.TableLayoutPanel8.TabIndex = 0
        '
        'txtOtherPropertyRights
        '
        Me.txtOtherPropertyRights.BackColor = System.Drawing.Color.White
        Me.txtOtherPropertyRights.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherPropertyRights.Enabled = False
        Me.txtOtherPropertyRights.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtOtherPropertyRights.Location = New System.Drawing.Point(271, 88)
        Me.txtOtherPropertyRights.Margin = New System.Windows.Forms.Padding(5, 9, 5, 9)
        Me.txtOtherPropertyRights.Multiline = True
        Me.txtOtherPropertyRights.Name = "txtOtherPropertyRights"
        Me.txtOtherPropertyRights.ShortcutsEnabled = False
        Me.txtOtherPropertyRights.Size = New System.Drawing.Size(85, 20)
        Me.txtOtherPropertyRights.TabIndex = 66
        '
        'txtEnterpriseStandard
        '
        Me.txtEnterpriseStandard.BackColor = System.Drawing.Color.White
        Me.txtEnterpriseStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEnterpriseStandard.Enabled = False
        Me.txtEnterpriseStandard.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtEnterpriseStandard.Location = New System.Drawing.Point(271, 49)
        Me.txtEnterpriseStandard.Margin = New System.Windows.Forms.Padding(5, 9, 5, 9)
        Me.txtEnterpriseStandard.Multiline = True
        Me.txtEnterpriseStandard.Name = "txtEnterpriseStandard"
        Me.txtEnterpriseStandard.ShortcutsEnabled = False
        Me.txtEnterpriseStandard.Size = New System.Drawing.Size(85, 19)
        Me.txtEnterpriseStandard.TabIndex = 65
        '
        'txtLocalStandard
        '
        Me.txtLocalStandard.BackColor = System.Drawing.Color.White
        Me.txtLocalStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalStandard.Enabled = False
        Me.txtLocalStandard.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtLocalStandard.Location = New System.Drawing.Point(271, 10)
        Me.txtLocalStandard.Margin = New System.Windows.Forms.Padding(5, 9, 5, 9)
        Me.txtLocalStandard.Multiline = True
        Me.txtLocalStandard.Name = "txtLocalStandard"
        Me.txtLocalStandard.ShortcutsEnabled = False
        Me.txtLocalStandard.Size = New System.Drawing.Size(85, 19)
        Me.txtLocalStandard.TabIndex = 64
        '
        'txtOccupationStandard
        '
        Me.txtOccupationStandard.BackColor = System.Drawing.Color.White
        Me.txtOccupationStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOccupationStandard.Enabled = False
        Me.txtOccupationStandard.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtOccupationStandard.Location = New System.Drawing.Point(91, 88)
        Me.txtOccupationStandard.Margin = New System.Windows.Forms.Padding(5, 9, 5, 9)
        Me.txtOccupationStandard.Multiline = True
        Me.txtOccupationStandard.Name = "txtOccupationStandard"
        Me.txtOccupationStandard.ShortcutsEnabled = False
        Me.txtOccupationStandard.Size = New System.Drawing.Size(84, 20)
        Me.txtOccupationStandard.TabIndex = 60
        '
        'txtNationalStandard
        '
        Me.txtNationalStandard.BackColor = System.Drawing.Color.White
        Me.txtNationalStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNationalStandard.Enabled = False
        Me.txtNationalStandard.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtNationalStandard.Location = New System.Drawing.Point(91, 49)
        Me.txtNationalStandard.Margin = New System.Windows.Forms.Padding(5, 9, 5, 9)
        Me.txtNationalStandard.Multiline = True
        Me.txtNationalStandard.Name = "txtNationalStandard"
        Me.txtNationalStandard.ShortcutsEnabled = False
        Me.txtNationalStandard.Size = New System.Drawing.Size(84, 19)
        Me.txtNationalStandard.TabIndex = 59
        '
        'txtInternationalStandard
        '
        Me.txtInternationalStandard.BackColor = System.Drawing.Color.White
        Me.txtInternationalStandard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInternationalStandard.Enabled = False
        Me.txtInternationalStandard.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtInternationalStandard.Location = New System.Drawing.Point(91, 10)
        Me.txtInternationalStandard.Margin = New System.Windows.Forms.Padding(5, 9, 5, 9)
        Me.txtInternationalStandard.Multiline = True
        Me.txtInternationalStandard.Name = "txtInternationalStandard"
        Me.txtInternationalStandard.ShortcutsEnabled = False
        Me.txtInternationalStandard.Size = New System.Drawing.Size(84, 19)
        Me.txtInternationalStandard.TabIndex = 58
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(4, 4)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(78, 32)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "国际标准"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Location = New System.Drawing.Point(4, 43)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(78, 32)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "国家标准"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(4, 82)
        Me.Label35.Margin = New System.Windows.Forms.Padding(3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 32)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "行业标准"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(184, 1)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(78, 38)
        Me.Label36.TabIndex = 61
        Me.Label36.Text = "地方标准"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Location = New System.Drawing.Point(184, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(78, 38)
        Me.Label37.TabIndex = 62
        Me.Label37.Text = "企业标准"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(184, 79)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(78, 38)
        Me.Label38.TabIndex = 63
        Me.Label38.Text = "其他知识产权"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPlanAndFundName
        '
        Me.txtPlanAndFundName.BackColor = System.Drawing.Color.White
        Me.txtPlanAndFundName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlanAndFundName.Enabled = False
        Me.txtPlanAndFundName.Location = New System.Drawing.Point(4, 29)
        Me.txtPlanAndFundName.MaxLength = 300
        Me.txtPlanAndFundName.Multiline = True
        Me.txtPlanAndFundName.Name = "txtPlanAndFundName"
        Me.txtPlanAndFundName.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPlanAndFundName.Size = New System.Drawing.Size(694, 118)
        Me.txtPlanAndFundName.TabIndex = 53
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.Location = New System.Drawing.Point(4, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(328, 16)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "具体计划、基金名称和编号：（限300字）"
        '
        'Panel49
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel49, 9)
        Me.Panel49.Controls.Add(Me.txtSubHeading)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel49.Location = New System.Drawing.Point(124, 63)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel49.Size = New System.Drawing.Size(578, 30)
        Me.Panel49.TabIndex = 1
        '
        'txtSubHeading
        '
        Me.txtSubHeading.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubHeading.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubHeading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubHeading.Enabled = False
        Me.txtSubHeading.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSubHeading.Location = New System.Drawing.Point(3, 5)
        Me.txtSubHeading.MaxLength = 70
        Me.txtSubHeading.Multiline = True
        Me.txtSubHeading.Name = "txtSubHeading"
        Me.txtSubHeading.Size = New System.Drawing.Size(572, 20)
        Me.txtSubHeading.TabIndex = 35
        '
        'txtRecTime
        '
        Me.txtRecTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecTime.Enabled = False
        Me.txtRecTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRecTime.Location = New System.Drawing.Point(3, 5)
        Me.txtRecTime.MaxLength = 10
        Me.txtRecTime.Multiline = True
        Me.txtRecTime.Name = "txtRecTime"
        Me.txtRecTime.ShortcutsEnabled = False
        Me.txtRecTime.Size = New System.Drawing.Size(155, 20)
        Me.txtRecTime.TabIndex = 42
        '
        'Panel30
        '
        Me.Panel30.Location = New System.Drawing.Point(0, 50)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(30, 50)
        Me.Panel30.TabIndex = 5
        '
        'Panel48
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel48, 9)
        Me.Panel48.Controls.Add(Me.txtEnglishName)
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel48.Location = New System.Drawing.Point(124, 32)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel48.Size = New System.Drawing.Size(578, 30)
        Me.Panel48.TabIndex = 1
        '
        'txtEnglishName
        '
        Me.txtEnglishName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEnglishName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEnglishName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEnglishName.Enabled = False
        Me.txtEnglishName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtEnglishName.Location = New System.Drawing.Point(3, 5)
        Me.txtEnglishName.MaxLength = 200
        Me.txtEnglishName.Multiline = True
        Me.txtEnglishName.Name = "txtEnglishName"
        Me.txtEnglishName.Size = New System.Drawing.Size(572, 20)
        Me.txtEnglishName.TabIndex = 34
        '
        'Panel47
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel47, 9)
        Me.Panel47.Controls.Add(Me.txtChineseName)
        Me.Panel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel47.Location = New System.Drawing.Point(124, 1)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel47.Size = New System.Drawing.Size(578, 30)
        Me.Panel47.TabIndex = 1
        '
        'txtChineseName
        '
        Me.txtChineseName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChineseName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtChineseName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtChineseName.Enabled = False
        Me.txtChineseName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtChineseName.Location = New System.Drawing.Point(3, 5)
        Me.txtChineseName.MaxLength = 60
        Me.txtChineseName.Multiline = True
        Me.txtChineseName.Name = "txtChineseName"
        Me.txtChineseName.Size = New System.Drawing.Size(572, 20)
        Me.txtChineseName.TabIndex = 33
        '
        'Panel45
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel45, 2)
        Me.Panel45.Controls.Add(Me.Label2)
        Me.Panel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel45.Location = New System.Drawing.Point(56, 1)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(67, 30)
        Me.Panel45.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "中文名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel42
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel42, 2)
        Me.Panel42.Controls.Add(Me.txtSecretDate)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(582, 125)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel42.Size = New System.Drawing.Size(120, 30)
        Me.Panel42.TabIndex = 13
        '
        'txtSecretDate
        '
        Me.txtSecretDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecretDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSecretDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSecretDate.Enabled = False
        Me.txtSecretDate.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSecretDate.Location = New System.Drawing.Point(3, 5)
        Me.txtSecretDate.MaxLength = 10
        Me.txtSecretDate.Multiline = True
        Me.txtSecretDate.Name = "txtSecretDate"
        Me.txtSecretDate.ShortcutsEnabled = False
        Me.txtSecretDate.Size = New System.Drawing.Size(114, 20)
        Me.txtSecretDate.TabIndex = 43
        '
        'Panel40
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel40, 2)
        Me.Panel40.Controls.Add(Me.Label29)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(459, 187)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(122, 30)
        Me.Panel40.TabIndex = 12
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(122, 30)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "定密审查机构"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel39
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel39, 2)
        Me.Panel39.Controls.Add(Me.Label30)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel39.Location = New System.Drawing.Point(459, 156)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(122, 30)
        Me.Panel39.TabIndex = 12
        '
        'Label30
        '
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(122, 30)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "保密期限(年)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel46
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel46, 2)
        Me.Panel46.Controls.Add(Me.Label3)
        Me.Panel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel46.Location = New System.Drawing.Point(56, 32)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(67, 30)
        Me.Panel46.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 30)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "英文名"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(525, 218)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 50)
        Me.Label28.TabIndex = 23
        Me.Label28.Text = "代码"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(525, 269)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 50)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "代码"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel44, 2)
        Me.Panel44.Controls.Add(Me.txtSecReviewMechanism)
        Me.Panel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel44.Location = New System.Drawing.Point(582, 187)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel44.Size = New System.Drawing.Size(120, 30)
        Me.Panel44.TabIndex = 13
        '
        'txtSecReviewMechanism
        '
        Me.txtSecReviewMechanism.BackColor = System.Drawing.SystemColors.Window
        Me.txtSecReviewMechanism.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSecReviewMechanism.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSecReviewMechanism.Enabled = False
        Me.txtSecReviewMechanism.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSecReviewMechanism.Location = New System.Drawing.Point(3, 5)
        Me.txtSecReviewMechanism.MaxLength = 40
        Me.txtSecReviewMechanism.Multiline = True
        Me.txtSecReviewMechanism.Name = "txtSecReviewMechanism"
        Me.txtSecReviewMechanism.Size = New System.Drawing.Size(114, 20)
        Me.txtSecReviewMechanism.TabIndex = 44
        '
        'Panel43
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel43, 2)
        Me.Panel43.Controls.Add(Me.nudSecrecyTerm)
        Me.Panel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel43.Location = New System.Drawing.Point(582, 156)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel43.Size = New System.Drawing.Size(120, 30)
        Me.Panel43.TabIndex = 13
        '
        'nudSecrecyTerm
        '
        Me.nudSecrecyTerm.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.nudSecrecyTerm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nudSecrecyTerm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudSecrecyTerm.Enabled = False
        Me.nudSecrecyTerm.Location = New System.Drawing.Point(3, 5)
        Me.nudSecrecyTerm.Name = "nudSecrecyTerm"
        Me.nudSecrecyTerm.Size = New System.Drawing.Size(114, 22)
        Me.nudSecrecyTerm.TabIndex = 41
        '
        'Panel41
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel41, 2)
        Me.Panel41.Controls.Add(Me.lblSecrecyLevelCode)
        Me.Panel41.Controls.Add(Me.txtSecrecyLevel)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(582, 94)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel41.Size = New System.Drawing.Size(120, 30)
        Me.Panel41.TabIndex = 13
        '
        'lblSecrecyLevelCode
        '
        Me.lblSecrecyLevelCode.Location = New System.Drawing.Point(60, 7)
        Me.lblSecrecyLevelCode.Name = "lblSecrecyLevelCode"
        Me.lblSecrecyLevelCode.Size = New System.Drawing.Size(47, 12)
        Me.lblSecrecyLevelCode.TabIndex = 64
        Me.lblSecrecyLevelCode.Visible = False
        '
        'txtSecrecyLevel
        '
        Me.txtSecrecyLevel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSecrecyLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSecrecyLevel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSecrecyLevel.Enabled = False
        Me.txtSecrecyLevel.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSecrecyLevel.Location = New System.Drawing.Point(3, 5)
        Me.txtSecrecyLevel.Multiline = True
        Me.txtSecrecyLevel.Name = "txtSecrecyLevel"
        Me.txtSecrecyLevel.ReadOnly = True
        Me.txtSecrecyLevel.Size = New System.Drawing.Size(114, 20)
        Me.txtSecrecyLevel.TabIndex = 38
        Me.txtSecrecyLevel.Tag = "secrecyLevel"
        '
        'Panel18
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel18, 2)
        Me.Panel18.Controls.Add(Me.lblReviewGroup)
        Me.Panel18.Controls.Add(Me.txtReviewGroup)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(155, 320)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel18.Size = New System.Drawing.Size(211, 30)
        Me.Panel18.TabIndex = 8
        '
        'lblReviewGroup
        '
        Me.lblReviewGroup.Location = New System.Drawing.Point(147, 7)
        Me.lblReviewGroup.Name = "lblReviewGroup"
        Me.lblReviewGroup.Size = New System.Drawing.Size(47, 12)
        Me.lblReviewGroup.TabIndex = 60
        Me.lblReviewGroup.Visible = False
        '
        'txtReviewGroup
        '
        Me.txtReviewGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtReviewGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReviewGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReviewGroup.Enabled = False
        Me.txtReviewGroup.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtReviewGroup.Location = New System.Drawing.Point(3, 5)
        Me.txtReviewGroup.Multiline = True
        Me.txtReviewGroup.Name = "txtReviewGroup"
        Me.txtReviewGroup.ReadOnly = True
        Me.txtReviewGroup.Size = New System.Drawing.Size(205, 20)
        Me.txtReviewGroup.TabIndex = 49
        Me.txtReviewGroup.Tag = "reviewGroup"
        '
        'txtRecNo
        '
        Me.txtRecNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecNo.Enabled = False
        Me.txtRecNo.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRecNo.Location = New System.Drawing.Point(3, 5)
        Me.txtRecNo.MaxLength = 8
        Me.txtRecNo.Multiline = True
        Me.txtRecNo.Name = "txtRecNo"
        Me.txtRecNo.Size = New System.Drawing.Size(155, 20)
        Me.txtRecNo.TabIndex = 36
        '
        'Panel4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 3)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(1, 125)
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
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(96, 218)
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
        Me.Label11.Location = New System.Drawing.Point(96, 269)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 50)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(185, 33)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "其他知识产权/标准(项)"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel10, 4)
        Me.Panel10.Controls.Add(Me.Label15)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(1, 382)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel10.Size = New System.Drawing.Size(153, 30)
        Me.Panel10.TabIndex = 2
        '
        'Panel16
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel16, 3)
        Me.Panel16.Controls.Add(Me.Label25)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(396, 595)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(185, 33)
        Me.Panel16.TabIndex = 7
        '
        'Panel21
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel21, 8)
        Me.Panel21.Controls.Add(Me.lblSourceCode)
        Me.Panel21.Controls.Add(Me.txtSource)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(155, 413)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel21.Size = New System.Drawing.Size(547, 30)
        Me.Panel21.TabIndex = 9
        '
        'lblSourceCode
        '
        Me.lblSourceCode.Location = New System.Drawing.Point(486, 7)
        Me.lblSourceCode.Name = "lblSourceCode"
        Me.lblSourceCode.Size = New System.Drawing.Size(47, 12)
        Me.lblSourceCode.TabIndex = 65
        Me.lblSourceCode.Visible = False
        '
        'txtSource
        '
        Me.txtSource.AllowDrop = True
        Me.txtSource.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSource.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSource.Enabled = False
        Me.txtSource.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSource.Location = New System.Drawing.Point(3, 5)
        Me.txtSource.Multiline = True
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.Size = New System.Drawing.Size(541, 20)
        Me.txtSource.TabIndex = 52
        Me.txtSource.Tag = "source"
        '
        'Panel22
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel22, 2)
        Me.Panel22.Controls.Add(Me.txtRecNo)
        Me.Panel22.Location = New System.Drawing.Point(124, 94)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel22.Size = New System.Drawing.Size(161, 30)
        Me.Panel22.TabIndex = 10
        '
        'Panel24
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel24, 2)
        Me.Panel24.Controls.Add(Me.txtRecTime)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(124, 156)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel24.Size = New System.Drawing.Size(161, 30)
        Me.Panel24.TabIndex = 9
        '
        'Panel29
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel29, 6)
        Me.Panel29.Controls.Add(Me.txtSubject1)
        Me.Panel29.Controls.Add(Me.Panel30)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(124, 218)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(3, 15, 3, 15)
        Me.Panel29.Size = New System.Drawing.Size(397, 50)
        Me.Panel29.TabIndex = 4
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel52, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel51, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel25, 9, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 6, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel50, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel49, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel48, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel47, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel46, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel45, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 9, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 9, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel44, 10, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel43, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel42, 10, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel41, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel40, 8, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel39, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel38, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel37, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel35, 10, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel33, 10, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel31, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel28, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel27, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel26, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel23, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel20, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel19, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel17, 7, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel15, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel13, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel12, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel16, 7, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel21, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel22, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel24, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel29, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel54, 10, 14)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 16
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(703, 670)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel52
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel52, 2)
        Me.Panel52.Controls.Add(Me.lblAwardClsCode)
        Me.Panel52.Controls.Add(Me.txtAwardCls)
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel52.Location = New System.Drawing.Point(124, 187)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel52.Size = New System.Drawing.Size(161, 30)
        Me.Panel52.TabIndex = 10
        '
        'lblAwardClsCode
        '
        Me.lblAwardClsCode.Location = New System.Drawing.Point(108, 7)
        Me.lblAwardClsCode.Name = "lblAwardClsCode"
        Me.lblAwardClsCode.Size = New System.Drawing.Size(47, 12)
        Me.lblAwardClsCode.TabIndex = 64
        Me.lblAwardClsCode.Visible = False
        '
        'txtAwardCls
        '
        Me.txtAwardCls.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardCls.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardCls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardCls.Enabled = False
        Me.txtAwardCls.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtAwardCls.Location = New System.Drawing.Point(3, 5)
        Me.txtAwardCls.Multiline = True
        Me.txtAwardCls.Name = "txtAwardCls"
        Me.txtAwardCls.ReadOnly = True
        Me.txtAwardCls.Size = New System.Drawing.Size(155, 20)
        Me.txtAwardCls.TabIndex = 37
        Me.txtAwardCls.Tag = "awardCls"
        '
        'Panel51
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel51, 3)
        Me.Panel51.Controls.Add(Me.Label33)
        Me.Panel51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel51.Location = New System.Drawing.Point(1, 187)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(122, 30)
        Me.Panel51.TabIndex = 3
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(122, 30)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "奖励类别"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel54
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel54, 2)
        Me.Panel54.Controls.Add(Me.txtPropertyRight)
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel54.Location = New System.Drawing.Point(582, 595)
        Me.Panel54.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Padding = New System.Windows.Forms.Padding(3, 7, 3, 6)
        Me.Panel54.Size = New System.Drawing.Size(120, 33)
        Me.Panel54.TabIndex = 57
        '
        'txtPropertyRight
        '
        Me.txtPropertyRight.BackColor = System.Drawing.SystemColors.Window
        Me.txtPropertyRight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPropertyRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPropertyRight.Enabled = False
        Me.txtPropertyRight.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPropertyRight.Location = New System.Drawing.Point(3, 7)
        Me.txtPropertyRight.Multiline = True
        Me.txtPropertyRight.Name = "txtPropertyRight"
        Me.txtPropertyRight.ShortcutsEnabled = False
        Me.txtPropertyRight.Size = New System.Drawing.Size(114, 20)
        Me.txtPropertyRight.TabIndex = 56
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel53.Location = New System.Drawing.Point(19, 10)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(703, 670)
        Me.Panel53.TabIndex = 3
        '
        'UcReportTechnologyProgressBaseInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.Panel53)
        Me.Name = "UcReportTechnologyProgressBaseInfo"
        Me.Size = New System.Drawing.Size(671, 445)
        Me.Panel38.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.pnlStandard.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        CType(Me.nudSecrecyTerm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

Partial Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TheCompletionOfTheHumanSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.排名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.姓名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出生年月 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性别 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.党派 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.工作单位 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所在地 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.电子邮箱 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.移动电话 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出生地 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.民族 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.身份证号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.国籍 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.行政职务 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.归国人员 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.归国时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.办公电话 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.通讯地址 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.邮政编码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家庭住址 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住宅电话 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.毕业学校 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.毕业时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.文化程度 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技术职称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.专业专长 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.最高学位 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.曾获奖励情况 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.参加本项目的开始时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.参加本项目的结束时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.贡献 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性别代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.民族代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.党派代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.国籍代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.归国人员代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所在地代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.文化程度代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.技术职称代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.最高学位代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtDegree = New System.Windows.Forms.TextBox()
        Me.txtDegreeOfEducation = New System.Windows.Forms.TextBox()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.txtHomePhohe = New System.Windows.Forms.TextBox()
        Me.txtPostalCode = New System.Windows.Forms.TextBox()
        Me.txtCompanyPhone = New System.Windows.Forms.TextBox()
        Me.txtTurtleTime = New System.Windows.Forms.TextBox()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.txtNation = New System.Windows.Forms.TextBox()
        Me.txtRanking = New System.Windows.Forms.TextBox()
        Me.txtCompanyAddress = New System.Windows.Forms.TextBox()
        Me.txtTurtle = New System.Windows.Forms.TextBox()
        Me.txtParties = New System.Windows.Forms.TextBox()
        Me.txtBirthplace = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtContribute = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtJoinTo = New System.Windows.Forms.TextBox()
        Me.txtJoinFrom = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblTechnicalTitleCode = New System.Windows.Forms.Label()
        Me.txtTechnicalTitle = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtGraduateSchool = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtHomeAddress = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtPostalAddress = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtJob = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtIdentity = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtBirth = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtGraduationTime = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtProfessionalExpertise = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.lblPartiesCode = New System.Windows.Forms.Label()
        Me.lblCompanyAddressCode = New System.Windows.Forms.Label()
        Me.lblDegreeCode = New System.Windows.Forms.Label()
        Me.lblDegreeOfEducationCode = New System.Windows.Forms.Label()
        Me.lblTurtleCode = New System.Windows.Forms.Label()
        Me.lblCountryCode = New System.Windows.Forms.Label()
        Me.lblNationCode = New System.Windows.Forms.Label()
        Me.lblSexCode = New System.Windows.Forms.Label()
        Me.txtReward = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.TheCompletionOfTheHumanSplitContainer.Panel1.SuspendLayout()
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.SuspendLayout()
        Me.TheCompletionOfTheHumanSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.SuspendLayout()
        '
        'TheCompletionOfTheHumanSplitContainer
        '
        Me.TheCompletionOfTheHumanSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TheCompletionOfTheHumanSplitContainer.IsSplitterFixed = True
        Me.TheCompletionOfTheHumanSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.TheCompletionOfTheHumanSplitContainer.Name = "TheCompletionOfTheHumanSplitContainer"
        Me.TheCompletionOfTheHumanSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'TheCompletionOfTheHumanSplitContainer.Panel1
        '
        Me.TheCompletionOfTheHumanSplitContainer.Panel1.Controls.Add(Me.DataGridView1)
        '
        'TheCompletionOfTheHumanSplitContainer.Panel2
        '
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.AutoScroll = True
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.Controls.Add(Me.Panel1)
        Me.TheCompletionOfTheHumanSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.TheCompletionOfTheHumanSplitContainer.SplitterDistance = 110
        Me.TheCompletionOfTheHumanSplitContainer.SplitterWidth = 1
        Me.TheCompletionOfTheHumanSplitContainer.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.排名, Me.姓名, Me.出生年月, Me.性别, Me.党派, Me.工作单位, Me.所在地, Me.电子邮箱, Me.移动电话, Me.出生地, Me.民族, Me.身份证号, Me.国籍, Me.行政职务, Me.归国人员, Me.归国时间, Me.办公电话, Me.通讯地址, Me.邮政编码, Me.家庭住址, Me.住宅电话, Me.毕业学校, Me.毕业时间, Me.文化程度, Me.技术职称, Me.专业专长, Me.最高学位, Me.曾获奖励情况, Me.参加本项目的开始时间, Me.参加本项目的结束时间, Me.贡献, Me.性别代码, Me.民族代码, Me.党派代码, Me.国籍代码, Me.归国人员代码, Me.所在地代码, Me.文化程度代码, Me.技术职称代码, Me.最高学位代码})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(780, 110)
        Me.DataGridView1.TabIndex = 2
        '
        '排名
        '
        Me.排名.Frozen = True
        Me.排名.HeaderText = "排名"
        Me.排名.Name = "排名"
        Me.排名.Width = 54
        '
        '姓名
        '
        Me.姓名.HeaderText = "姓名"
        Me.姓名.Name = "姓名"
        Me.姓名.Width = 70
        '
        '出生年月
        '
        Me.出生年月.HeaderText = "出生年月"
        Me.出生年月.Name = "出生年月"
        Me.出生年月.Width = 90
        '
        '性别
        '
        Me.性别.HeaderText = "性别"
        Me.性别.Name = "性别"
        Me.性别.Width = 60
        '
        '党派
        '
        Me.党派.HeaderText = "党派"
        Me.党派.Name = "党派"
        Me.党派.Width = 80
        '
        '工作单位
        '
        Me.工作单位.HeaderText = "工作单位"
        Me.工作单位.Name = "工作单位"
        '
        '所在地
        '
        Me.所在地.HeaderText = "所在地"
        Me.所在地.Name = "所在地"
        Me.所在地.Width = 80
        '
        '电子邮箱
        '
        Me.电子邮箱.HeaderText = "电子邮箱"
        Me.电子邮箱.Name = "电子邮箱"
        '
        '移动电话
        '
        Me.移动电话.HeaderText = "移动电话"
        Me.移动电话.Name = "移动电话"
        '
        '出生地
        '
        Me.出生地.HeaderText = "出生地"
        Me.出生地.Name = "出生地"
        Me.出生地.Visible = False
        '
        '民族
        '
        Me.民族.HeaderText = "民族"
        Me.民族.Name = "民族"
        Me.民族.Visible = False
        '
        '身份证号
        '
        Me.身份证号.HeaderText = "身份证号"
        Me.身份证号.Name = "身份证号"
        Me.身份证号.Visible = False
        '
        '国籍
        '
        Me.国籍.HeaderText = "国籍"
        Me.国籍.Name = "国籍"
        Me.国籍.Visible = False
        '
        '行政职务
        '
        Me.行政职务.HeaderText = "行政职务"
        Me.行政职务.Name = "行政职务"
        Me.行政职务.Visible = False
        '
        '归国人员
        '
        Me.归国人员.HeaderText = "归国人员"
        Me.归国人员.Name = "归国人员"
        Me.归国人员.Visible = False
        '
        '归国时间
        '
        Me.归国时间.HeaderText = "归国时间"
        Me.归国时间.Name = "归国时间"
        Me.归国时间.Visible = False
        '
        '办公电话
        '
        Me.办公电话.HeaderText = "办公电话"
        Me.办公电话.Name = "办公电话"
        Me.办公电话.Visible = False
        '
        '通讯地址
        '
        Me.通讯地址.HeaderText = "通讯地址"
        Me.通讯地址.Name = "通讯地址"
        Me.通讯地址.Visible = False
        '
        '邮政编码
        '
        Me.邮政编码.HeaderText = "邮政编码"
        Me.邮政编码.Name = "邮政编码"
        Me.邮政编码.Visible = False
        '
        '家庭住址
        '
        Me.家庭住址.HeaderText = "家庭住址"
        Me.家庭住址.Name = "家庭住址"
        Me.家庭住址.Visible = False
        '
        '住宅电话
        '
        Me.住宅电话.HeaderText = "住宅电话"
        Me.住宅电话.Name = "住宅电话"
        Me.住宅电话.Visible = False
        '
        '毕业学校
        '
        Me.毕业学校.HeaderText = "毕业学校"
        Me.毕业学校.Name = "毕业学校"
        Me.毕业学校.Visible = False
        '
        '毕业时间
        '
        Me.毕业时间.HeaderText = "毕业时间"
        Me.毕业时间.Name = "毕业时间"
        Me.毕业时间.Visible = False
        '
        '文化程度
        '
        Me.文化程度.HeaderText = "文化程度"
        Me.文化程度.Name = "文化程度"
        Me.文化程度.Visible = False
        '
        '技术职称
        '
        Me.技术职称.HeaderText = "技术职称"
        Me.技术职称.Name = "技术职称"
        Me.技术职称.Visible = False
        '
        '专业专长
        '
        Me.专业专长.HeaderText = "专业、专长"
        Me.专业专长.Name = "专业专长"
        Me.专业专长.Visible = False
        '
        '最高学位
        '
        Me.最高学位.HeaderText = "最高学位"
        Me.最高学位.Name = "最高学位"
        Me.最高学位.Visible = False
        '
        '曾获奖励情况
        '
        Me.曾获奖励情况.HeaderText = "曾获奖励情况"
        Me.曾获奖励情况.Name = "曾获奖励情况"
        Me.曾获奖励情况.Visible = False
        Me.曾获奖励情况.Width = 150
        '
        '参加本项目的开始时间
        '
        Me.参加本项目的开始时间.HeaderText = "参加本项目的开始时间"
        Me.参加本项目的开始时间.Name = "参加本项目的开始时间"
        Me.参加本项目的开始时间.Visible = False
        Me.参加本项目的开始时间.Width = 150
        '
        '参加本项目的结束时间
        '
        Me.参加本项目的结束时间.HeaderText = "参加本项目的结束时间"
        Me.参加本项目的结束时间.Name = "参加本项目的结束时间"
        Me.参加本项目的结束时间.Visible = False
        Me.参加本项目的结束时间.Width = 150
        '
        '贡献
        '
        Me.贡献.HeaderText = "贡献"
        Me.贡献.Name = "贡献"
        Me.贡献.Visible = False
        '
        '性别代码
        '
        Me.性别代码.HeaderText = "性别代码"
        Me.性别代码.Name = "性别代码"
        Me.性别代码.Visible = False
        '
        '民族代码
        '
        Me.民族代码.HeaderText = "民族代码"
        Me.民族代码.Name = "民族代码"
        Me.民族代码.Visible = False
        '
        '党派代码
        '
        Me.党派代码.HeaderText = "党派代码"
        Me.党派代码.Name = "党派代码"
        Me.党派代码.Visible = False
        '
        '国籍代码
        '
        Me.国籍代码.HeaderText = "国籍代码"
        Me.国籍代码.Name = "国籍代码"
        Me.国籍代码.Visible = False
        '
        '归国人员代码
        '
        Me.归国人员代码.HeaderText = "归国人员代码"
        Me.归国人员代码.Name = "归国人员代码"
        Me.归国人员代码.Visible = False
        '
        '所在地代码
        '
        Me.所在地代码.HeaderText = "所在地代码"
        Me.所在地代码.Name = "所在地代码"
        Me.所在地代码.Visible = False
        '
        '文化程度代码
        '
        Me.文化程度代码.HeaderText = "文化程度代码"
        Me.文化程度代码.Name = "文化程度代码"
        Me.文化程度代码.Visible = False
        '
        '技术职称代码
        '
        Me.技术职称代码.HeaderText = "技术职称代码"
        Me.技术职称代码.Name = "技术职称代码"
        Me.技术职称代码.Visible = False
        '
        '最高学位代码
        '
        Me.最高学位代码.HeaderText = "最高学位代码"
        Me.最高学位代码.Name = "最高学位代码"
        Me.最高学位代码.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(14, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(715, 570)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 175.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtDegree, 8, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDegreeOfEducation, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPhone, 8, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtHomePhohe, 8, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPostalCode, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCompanyPhone, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTurtleTime, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCountry, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNation, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRanking, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCompanyAddress, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTurtle, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtParties, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtBirthplace, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel24, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel23, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel21, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel20, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel15, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel13, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel12, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel16, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel17, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel19, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel22, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel25, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 7, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 7, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 7, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSex, 6, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 14
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(715, 564)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'txtDegree
        '
        Me.txtDegree.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDegree.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDegree.Enabled = False
        Me.txtDegree.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtDegree.Location = New System.Drawing.Point(562, 285)
        Me.txtDegree.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtDegree.Multiline = True
        Me.txtDegree.Name = "txtDegree"
        Me.txtDegree.ReadOnly = True
        Me.txtDegree.Size = New System.Drawing.Size(149, 20)
        Me.txtDegree.TabIndex = 0
        Me.txtDegree.Tag = "degree"
        '
        'txtDegreeOfEducation
        '
        Me.txtDegreeOfEducation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDegreeOfEducation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDegreeOfEducation.Enabled = False
        Me.txtDegreeOfEducation.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtDegreeOfEducation.Location = New System.Drawing.Point(562, 254)
        Me.txtDegreeOfEducation.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtDegreeOfEducation.Multiline = True
        Me.txtDegreeOfEducation.Name = "txtDegreeOfEducation"
        Me.txtDegreeOfEducation.ReadOnly = True
        Me.txtDegreeOfEducation.Size = New System.Drawing.Size(149, 20)
        Me.txtDegreeOfEducation.TabIndex = 0
        Me.txtDegreeOfEducation.Tag = "degreeOfEducation"
        '
        'txtPhone
        '
        Me.txtPhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone.Enabled = False
        Me.txtPhone.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPhone.Location = New System.Drawing.Point(562, 223)
        Me.txtPhone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Multiline = True
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ShortcutsEnabled = False
        Me.txtPhone.Size = New System.Drawing.Size(149, 20)
        Me.txtPhone.TabIndex = 0
        Me.txtPhone.Tag = "sex"
        '
        'txtHomePhohe
        '
        Me.txtHomePhohe.BackColor = System.Drawing.Color.White
        Me.txtHomePhohe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHomePhohe.Enabled = False
        Me.txtHomePhohe.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtHomePhohe.Location = New System.Drawing.Point(562, 192)
        Me.txtHomePhohe.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtHomePhohe.MaxLength = 20
        Me.txtHomePhohe.Multiline = True
        Me.txtHomePhohe.Name = "txtHomePhohe"
        Me.txtHomePhohe.ShortcutsEnabled = False
        Me.txtHomePhohe.Size = New System.Drawing.Size(149, 20)
        Me.txtHomePhohe.TabIndex = 0
        Me.txtHomePhohe.Tag = "sex"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostalCode.Enabled = False
        Me.txtPostalCode.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPostalCode.Location = New System.Drawing.Point(562, 161)
        Me.txtPostalCode.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtPostalCode.Multiline = True
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.ShortcutsEnabled = False
        Me.txtPostalCode.Size = New System.Drawing.Size(149, 20)
        Me.txtPostalCode.TabIndex = 0
        Me.txtPostalCode.Tag = "sex"
        '
        'txtCompanyPhone
        '
        Me.txtCompanyPhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompanyPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompanyPhone.Enabled = False
        Me.txtCompanyPhone.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCompanyPhone.Location = New System.Drawing.Point(562, 130)
        Me.txtCompanyPhone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCompanyPhone.MaxLength = 20
        Me.txtCompanyPhone.Multiline = True
        Me.txtCompanyPhone.Name = "txtCompanyPhone"
        Me.txtCompanyPhone.ShortcutsEnabled = False
        Me.txtCompanyPhone.Size = New System.Drawing.Size(149, 20)
        Me.txtCompanyPhone.TabIndex = 0
        Me.txtCompanyPhone.Tag = "sex"
        '
        'txtTurtleTime
        '
        Me.txtTurtleTime.BackColor = System.Drawing.Color.White
        Me.txtTurtleTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTurtleTime.Enabled = False
        Me.txtTurtleTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTurtleTime.Location = New System.Drawing.Point(562, 99)
        Me.txtTurtleTime.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtTurtleTime.MaxLength = 10
        Me.txtTurtleTime.Multiline = True
        Me.txtTurtleTime.Name = "txtTurtleTime"
        Me.txtTurtleTime.ShortcutsEnabled = False
        Me.txtTurtleTime.Size = New System.Drawing.Size(149, 20)
        Me.txtTurtleTime.TabIndex = 0
        Me.txtTurtleTime.Tag = "sex"
        '
        'txtCountry
        '
        Me.txtCountry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCountry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountry.Enabled = False
        Me.txtCountry.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCountry.Location = New System.Drawing.Point(562, 68)
        Me.txtCountry.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCountry.Multiline = True
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.ReadOnly = True
        Me.txtCountry.Size = New System.Drawing.Size(149, 20)
        Me.txtCountry.TabIndex = 0
        Me.txtCountry.Tag = "country2"
        '
        'txtNation
        '
        Me.txtNation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtNation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNation.Enabled = False
        Me.txtNation.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtNation.Location = New System.Drawing.Point(562, 37)
        Me.txtNation.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtNation.Multiline = True
        Me.txtNation.Name = "txtNation"
        Me.txtNation.ReadOnly = True
        Me.txtNation.Size = New System.Drawing.Size(150, 20)
        Me.txtNation.TabIndex = 0
        Me.txtNation.Tag = "nation"
        '
        'txtRanking
        '
        Me.txtRanking.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRanking.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRanking.Enabled = False
        Me.txtRanking.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRanking.Location = New System.Drawing.Point(562, 6)
        Me.txtRanking.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtRanking.Multiline = True
        Me.txtRanking.Name = "txtRanking"
        Me.txtRanking.ReadOnly = True
        Me.txtRanking.Size = New System.Drawing.Size(150, 20)
        Me.txtRanking.TabIndex = 0
        Me.txtRanking.Tag = "sex"
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompanyAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompanyAddress.Enabled = False
        Me.txtCompanyAddress.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCompanyAddress.Location = New System.Drawing.Point(380, 130)
        Me.txtCompanyAddress.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCompanyAddress.Multiline = True
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.ReadOnly = True
        Me.txtCompanyAddress.Size = New System.Drawing.Size(94, 20)
        Me.txtCompanyAddress.TabIndex = 0
        Me.txtCompanyAddress.Tag = "province"
        '
        'txtTurtle
        '
        Me.txtTurtle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTurtle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTurtle.Enabled = False
        Me.txtTurtle.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTurtle.Location = New System.Drawing.Point(380, 99)
        Me.txtTurtle.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtTurtle.Multiline = True
        Me.txtTurtle.Name = "txtTurtle"
        Me.txtTurtle.ReadOnly = True
        Me.txtTurtle.Size = New System.Drawing.Size(94, 20)
        Me.txtTurtle.TabIndex = 0
        Me.txtTurtle.Tag = "yesOrNo"
        '
        'txtParties
        '
        Me.txtParties.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtParties.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtParties.Enabled = False
        Me.txtParties.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtParties.Location = New System.Drawing.Point(380, 68)
        Me.txtParties.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtParties.Multiline = True
        Me.txtParties.Name = "txtParties"
        Me.txtParties.ReadOnly = True
        Me.txtParties.Size = New System.Drawing.Size(94, 20)
        Me.txtParties.TabIndex = 0
        Me.txtParties.Tag = "parties"
        '
        'txtBirthplace
        '
        Me.txtBirthplace.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBirthplace.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBirthplace.Enabled = False
        Me.txtBirthplace.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtBirthplace.Location = New System.Drawing.Point(380, 37)
        Me.txtBirthplace.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtBirthplace.MaxLength = 20
        Me.txtBirthplace.Multiline = True
        Me.txtBirthplace.Name = "txtBirthplace"
        Me.txtBirthplace.Size = New System.Drawing.Size(94, 20)
        Me.txtBirthplace.TabIndex = 0
        Me.txtBirthplace.Tag = "sex"
        '
        'Panel24
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel24, 9)
        Me.Panel24.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel24.Location = New System.Drawing.Point(1, 403)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(713, 160)
        Me.Panel24.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.txtContribute, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.25!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.75!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(713, 160)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(713, 26)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "对本项目主要技术创造性贡献：（限300字）"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtContribute
        '
        Me.txtContribute.BackColor = System.Drawing.Color.White
        Me.txtContribute.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContribute.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContribute.Enabled = False
        Me.txtContribute.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtContribute.Location = New System.Drawing.Point(0, 26)
        Me.txtContribute.Margin = New System.Windows.Forms.Padding(0)
        Me.txtContribute.MaxLength = 300
        Me.txtContribute.Multiline = True
        Me.txtContribute.Name = "txtContribute"
        Me.txtContribute.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContribute.Size = New System.Drawing.Size(713, 134)
        Me.txtContribute.TabIndex = 2
        '
        'Panel23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel23, 7)
        Me.Panel23.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(183, 372)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(551, 30)
        Me.Panel23.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label30, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label32, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtJoinTo, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtJoinFrom, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(551, 30)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 30)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "自"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(149, 0)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 30)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "至"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJoinTo
        '
        Me.txtJoinTo.BackColor = System.Drawing.Color.White
        Me.txtJoinTo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJoinTo.Enabled = False
        Me.txtJoinTo.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtJoinTo.Location = New System.Drawing.Point(192, 5)
        Me.txtJoinTo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtJoinTo.MaxLength = 10
        Me.txtJoinTo.Multiline = True
        Me.txtJoinTo.Name = "txtJoinTo"
        Me.txtJoinTo.ShortcutsEnabled = False
        Me.txtJoinTo.Size = New System.Drawing.Size(103, 20)
        Me.txtJoinTo.TabIndex = 0
        Me.txtJoinTo.Tag = "sex"
        '
        'txtJoinFrom
        '
        Me.txtJoinFrom.BackColor = System.Drawing.Color.White
        Me.txtJoinFrom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJoinFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtJoinFrom.Enabled = False
        Me.txtJoinFrom.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtJoinFrom.Location = New System.Drawing.Point(43, 5)
        Me.txtJoinFrom.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtJoinFrom.MaxLength = 10
        Me.txtJoinFrom.Multiline = True
        Me.txtJoinFrom.Name = "txtJoinFrom"
        Me.txtJoinFrom.ShortcutsEnabled = False
        Me.txtJoinFrom.Size = New System.Drawing.Size(103, 20)
        Me.txtJoinFrom.TabIndex = 0
        Me.txtJoinFrom.Tag = "sex"
        '
        'Panel21
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel21, 2)
        Me.Panel21.Controls.Add(Me.Label29)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(1, 372)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(181, 30)
        Me.Panel21.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(181, 30)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "参加本项目的起止时间"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel20
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel20, 2)
        Me.Panel20.Controls.Add(Me.Label28)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(1, 311)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(181, 60)
        Me.Panel20.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(181, 60)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "曾获奖励情况"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel15, 2)
        Me.Panel15.Controls.Add(Me.Label17)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(295, 125)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(81, 30)
        Me.Panel15.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 30)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "所在地"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel14, 2)
        Me.Panel14.Controls.Add(Me.Label16)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(295, 94)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(81, 30)
        Me.Panel14.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 30)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "归国人员"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel13, 2)
        Me.Panel13.Controls.Add(Me.Label15)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(295, 63)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(81, 30)
        Me.Panel13.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 30)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "党派"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel12, 2)
        Me.Panel12.Controls.Add(Me.Label14)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(295, 32)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(81, 30)
        Me.Panel12.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 30)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "出生地"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel11, 2)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(295, 1)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(81, 30)
        Me.Panel11.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 30)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "性别"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel10, 2)
        Me.Panel10.Controls.Add(Me.lblTechnicalTitleCode)
        Me.Panel10.Controls.Add(Me.txtTechnicalTitle)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(82, 280)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel10.Size = New System.Drawing.Size(151, 30)
        Me.Panel10.TabIndex = 1
        '
        'lblTechnicalTitleCode
        '
        Me.lblTechnicalTitleCode.Location = New System.Drawing.Point(95, 11)
        Me.lblTechnicalTitleCode.Name = "lblTechnicalTitleCode"
        Me.lblTechnicalTitleCode.Size = New System.Drawing.Size(47, 10)
        Me.lblTechnicalTitleCode.TabIndex = 66
        Me.lblTechnicalTitleCode.Visible = False
        '
        'txtTechnicalTitle
        '
        Me.txtTechnicalTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTechnicalTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTechnicalTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTechnicalTitle.Enabled = False
        Me.txtTechnicalTitle.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTechnicalTitle.Location = New System.Drawing.Point(3, 5)
        Me.txtTechnicalTitle.Multiline = True
        Me.txtTechnicalTitle.Name = "txtTechnicalTitle"
        Me.txtTechnicalTitle.ReadOnly = True
        Me.txtTechnicalTitle.Size = New System.Drawing.Size(145, 20)
        Me.txtTechnicalTitle.TabIndex = 0
        Me.txtTechnicalTitle.Tag = "technicalTitle"
        '
        'Panel9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel9, 2)
        Me.Panel9.Controls.Add(Me.txtGraduateSchool)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(82, 249)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel9.Size = New System.Drawing.Size(151, 30)
        Me.Panel9.TabIndex = 1
        '
        'txtGraduateSchool
        '
        Me.txtGraduateSchool.BackColor = System.Drawing.Color.White
        Me.txtGraduateSchool.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGraduateSchool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGraduateSchool.Enabled = False
        Me.txtGraduateSchool.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtGraduateSchool.Location = New System.Drawing.Point(3, 5)
        Me.txtGraduateSchool.MaxLength = 30
        Me.txtGraduateSchool.Multiline = True
        Me.txtGraduateSchool.Name = "txtGraduateSchool"
        Me.txtGraduateSchool.Size = New System.Drawing.Size(145, 20)
        Me.txtGraduateSchool.TabIndex = 0
        Me.txtGraduateSchool.Tag = "sex"
        '
        'Panel8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel8, 6)
        Me.Panel8.Controls.Add(Me.txtEmail)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(82, 218)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel8.Size = New System.Drawing.Size(395, 30)
        Me.Panel8.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.Enabled = False
        Me.txtEmail.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(3, 5)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(389, 20)
        Me.txtEmail.TabIndex = 0
        Me.txtEmail.Tag = "sex"
        '
        'Panel7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel7, 6)
        Me.Panel7.Controls.Add(Me.txtHomeAddress)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(82, 187)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel7.Size = New System.Drawing.Size(395, 30)
        Me.Panel7.TabIndex = 1
        '
        'txtHomeAddress
        '
        Me.txtHomeAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtHomeAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHomeAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHomeAddress.Enabled = False
        Me.txtHomeAddress.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtHomeAddress.Location = New System.Drawing.Point(3, 5)
        Me.txtHomeAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHomeAddress.MaxLength = 100
        Me.txtHomeAddress.Multiline = True
        Me.txtHomeAddress.Name = "txtHomeAddress"
        Me.txtHomeAddress.Size = New System.Drawing.Size(389, 20)
        Me.txtHomeAddress.TabIndex = 0
        Me.txtHomeAddress.Tag = "sex"
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 6)
        Me.Panel6.Controls.Add(Me.txtPostalAddress)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(82, 156)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel6.Size = New System.Drawing.Size(395, 30)
        Me.Panel6.TabIndex = 1
        '
        'txtPostalAddress
        '
        Me.txtPostalAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPostalAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostalAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPostalAddress.Enabled = False
        Me.txtPostalAddress.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPostalAddress.Location = New System.Drawing.Point(3, 5)
        Me.txtPostalAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPostalAddress.MaxLength = 100
        Me.txtPostalAddress.Multiline = True
        Me.txtPostalAddress.Name = "txtPostalAddress"
        Me.txtPostalAddress.Size = New System.Drawing.Size(389, 20)
        Me.txtPostalAddress.TabIndex = 0
        Me.txtPostalAddress.Tag = "sex"
        '
        'Panel5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel5, 3)
        Me.Panel5.Controls.Add(Me.txtCompany)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(82, 125)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel5.Size = New System.Drawing.Size(212, 30)
        Me.Panel5.TabIndex = 1
        '
        'txtCompany
        '
        Me.txtCompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompany.Enabled = False
        Me.txtCompany.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCompany.Location = New System.Drawing.Point(3, 5)
        Me.txtCompany.MaxLength = 40
        Me.txtCompany.Multiline = True
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(206, 20)
        Me.txtCompany.TabIndex = 0
        Me.txtCompany.Tag = "sex"
        '
        'Panel4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 3)
        Me.Panel4.Controls.Add(Me.txtJob)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(82, 94)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel4.Size = New System.Drawing.Size(212, 30)
        Me.Panel4.TabIndex = 1
        '
        'txtJob
        '
        Me.txtJob.BackColor = System.Drawing.Color.White
        Me.txtJob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJob.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtJob.Enabled = False
        Me.txtJob.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtJob.Location = New System.Drawing.Point(3, 5)
        Me.txtJob.MaxLength = 20
        Me.txtJob.Multiline = True
        Me.txtJob.Name = "txtJob"
        Me.txtJob.Size = New System.Drawing.Size(206, 20)
        Me.txtJob.TabIndex = 0
        Me.txtJob.Tag = "sex"
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 3)
        Me.Panel3.Controls.Add(Me.txtIdentity)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(82, 63)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel3.Size = New System.Drawing.Size(212, 30)
        Me.Panel3.TabIndex = 1
        '
        'txtIdentity
        '
        Me.txtIdentity.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtIdentity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIdentity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIdentity.Enabled = False
        Me.txtIdentity.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtIdentity.Location = New System.Drawing.Point(3, 5)
        Me.txtIdentity.MaxLength = 30
        Me.txtIdentity.Multiline = True
        Me.txtIdentity.Name = "txtIdentity"
        Me.txtIdentity.Size = New System.Drawing.Size(206, 20)
        Me.txtIdentity.TabIndex = 0
        Me.txtIdentity.Tag = "sex"
        '
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.txtBirth)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(82, 32)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel2.Size = New System.Drawing.Size(212, 30)
        Me.Panel2.TabIndex = 1
        '
        'txtBirth
        '
        Me.txtBirth.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBirth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBirth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBirth.Enabled = False
        Me.txtBirth.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtBirth.Location = New System.Drawing.Point(3, 5)
        Me.txtBirth.MaxLength = 10
        Me.txtBirth.Multiline = True
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.ShortcutsEnabled = False
        Me.txtBirth.Size = New System.Drawing.Size(206, 20)
        Me.txtBirth.TabIndex = 0
        Me.txtBirth.Tag = "sex"
        '
        'Panel16
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel16, 3)
        Me.Panel16.Controls.Add(Me.txtName)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(82, 1)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel16.Size = New System.Drawing.Size(212, 30)
        Me.Panel16.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtName.Location = New System.Drawing.Point(3, 5)
        Me.txtName.MaxLength = 30
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(206, 20)
        Me.txtName.TabIndex = 0
        Me.txtName.Tag = ""
        '
        'Panel17
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel17, 2)
        Me.Panel17.Controls.Add(Me.Label11)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(234, 249)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(81, 30)
        Me.Panel17.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 30)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "毕业时间"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel18, 2)
        Me.Panel18.Controls.Add(Me.Label12)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(234, 280)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(81, 30)
        Me.Panel18.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 30)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "专业专长"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel19
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel19, 2)
        Me.Panel19.Controls.Add(Me.txtGraduationTime)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(316, 249)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel19.Size = New System.Drawing.Size(161, 30)
        Me.Panel19.TabIndex = 1
        '
        'txtGraduationTime
        '
        Me.txtGraduationTime.BackColor = System.Drawing.Color.White
        Me.txtGraduationTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGraduationTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGraduationTime.Enabled = False
        Me.txtGraduationTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtGraduationTime.Location = New System.Drawing.Point(3, 5)
        Me.txtGraduationTime.MaxLength = 10
        Me.txtGraduationTime.Multiline = True
        Me.txtGraduationTime.Name = "txtGraduationTime"
        Me.txtGraduationTime.ShortcutsEnabled = False
        Me.txtGraduationTime.Size = New System.Drawing.Size(155, 20)
        Me.txtGraduationTime.TabIndex = 0
        Me.txtGraduationTime.Tag = "sex"
        '
        'Panel22
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel22, 2)
        Me.Panel22.Controls.Add(Me.txtProfessionalExpertise)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(316, 280)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel22.Size = New System.Drawing.Size(161, 30)
        Me.Panel22.TabIndex = 1
        '
        'txtProfessionalExpertise
        '
        Me.txtProfessionalExpertise.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProfessionalExpertise.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProfessionalExpertise.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProfessionalExpertise.Enabled = False
        Me.txtProfessionalExpertise.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtProfessionalExpertise.Location = New System.Drawing.Point(3, 5)
        Me.txtProfessionalExpertise.MaxLength = 30
        Me.txtProfessionalExpertise.Multiline = True
        Me.txtProfessionalExpertise.Name = "txtProfessionalExpertise"
        Me.txtProfessionalExpertise.Size = New System.Drawing.Size(155, 20)
        Me.txtProfessionalExpertise.TabIndex = 0
        Me.txtProfessionalExpertise.Tag = "sex"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(478, 1)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 30)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "排名"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel25, 7)
        Me.Panel25.Controls.Add(Me.lblPartiesCode)
        Me.Panel25.Controls.Add(Me.lblCompanyAddressCode)
        Me.Panel25.Controls.Add(Me.lblDegreeCode)
        Me.Panel25.Controls.Add(Me.lblDegreeOfEducationCode)
        Me.Panel25.Controls.Add(Me.lblTurtleCode)
        Me.Panel25.Controls.Add(Me.lblCountryCode)
        Me.Panel25.Controls.Add(Me.lblNationCode)
        Me.Panel25.Controls.Add(Me.lblSexCode)
        Me.Panel25.Controls.Add(Me.txtReward)
        Me.Panel25.Location = New System.Drawing.Point(183, 311)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(531, 60)
        Me.Panel25.TabIndex = 1
        '
        'lblPartiesCode
        '
        Me.lblPartiesCode.Location = New System.Drawing.Point(462, 9)
        Me.lblPartiesCode.Name = "lblPartiesCode"
        Me.lblPartiesCode.Size = New System.Drawing.Size(47, 10)
        Me.lblPartiesCode.TabIndex = 70
        Me.lblPartiesCode.Visible = False
        '
        'lblCompanyAddressCode
        '
        Me.lblCompanyAddressCode.Location = New System.Drawing.Point(33, 9)
        Me.lblCompanyAddressCode.Name = "lblCompanyAddressCode"
        Me.lblCompanyAddressCode.Size = New System.Drawing.Size(47, 12)
        Me.lblCompanyAddressCode.TabIndex = 69
        Me.lblCompanyAddressCode.Visible = False
        '
        'lblDegreeCode
        '
        Me.lblDegreeCode.Location = New System.Drawing.Point(409, 11)
        Me.lblDegreeCode.Name = "lblDegreeCode"
        Me.lblDegreeCode.Size = New System.Drawing.Size(47, 10)
        Me.lblDegreeCode.TabIndex = 68
        Me.lblDegreeCode.Visible = False
        '
        'lblDegreeOfEducationCode
        '
        Me.lblDegreeOfEducationCode.Location = New System.Drawing.Point(342, 9)
        Me.lblDegreeOfEducationCode.Name = "lblDegreeOfEducationCode"
        Me.lblDegreeOfEducationCode.Size = New System.Drawing.Size(47, 10)
        Me.lblDegreeOfEducationCode.TabIndex = 67
        Me.lblDegreeOfEducationCode.Visible = False
        '
        'lblTurtleCode
        '
        Me.lblTurtleCode.Location = New System.Drawing.Point(285, 11)
        Me.lblTurtleCode.Name = "lblTurtleCode"
        Me.lblTurtleCode.Size = New System.Drawing.Size(47, 10)
        Me.lblTurtleCode.TabIndex = 65
        Me.lblTurtleCode.Visible = False
        '
        'lblCountryCode
        '
        Me.lblCountryCode.Location = New System.Drawing.Point(217, 9)
        Me.lblCountryCode.Name = "lblCountryCode"
        Me.lblCountryCode.Size = New System.Drawing.Size(47, 10)
        Me.lblCountryCode.TabIndex = 64
        Me.lblCountryCode.Visible = False
        '
        'lblNationCode
        '
        Me.lblNationCode.Location = New System.Drawing.Point(160, 9)
        Me.lblNationCode.Name = "lblNationCode"
        Me.lblNationCode.Size = New System.Drawing.Size(47, 12)
        Me.lblNationCode.TabIndex = 63
        Me.lblNationCode.Visible = False
        '
        'lblSexCode
        '
        Me.lblSexCode.Location = New System.Drawing.Point(95, 9)
        Me.lblSexCode.Name = "lblSexCode"
        Me.lblSexCode.Size = New System.Drawing.Size(47, 12)
        Me.lblSexCode.TabIndex = 62
        Me.lblSexCode.Visible = False
        '
        'txtReward
        '
        Me.txtReward.BackColor = System.Drawing.Color.White
        Me.txtReward.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReward.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReward.Enabled = False
        Me.txtReward.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtReward.Location = New System.Drawing.Point(0, 0)
        Me.txtReward.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReward.MaxLength = 200
        Me.txtReward.Multiline = True
        Me.txtReward.Name = "txtReward"
        Me.txtReward.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReward.Size = New System.Drawing.Size(531, 60)
        Me.txtReward.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "姓名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(478, 280)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 30)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "最高学位"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 94)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 30)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "行政职务"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(478, 249)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 30)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "文化程度"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 32)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 30)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "出生年月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(478, 218)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 30)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "移动电话"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1, 63)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 30)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "身份证号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(478, 187)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 30)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "住宅电话"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 125)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "工作单位"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(478, 156)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 30)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "邮政编码"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1, 156)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 30)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "通讯地址"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(478, 125)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 30)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "办公电话"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(1, 187)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 30)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "家庭住址"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(478, 94)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 30)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "归国时间"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1, 218)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 30)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "电子邮箱"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(478, 63)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 30)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "国籍"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1, 280)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 30)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "技术职称"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(478, 32)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 30)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "民族"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1, 249)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 30)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "毕业学校"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSex.Enabled = False
        Me.txtSex.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtSex.Location = New System.Drawing.Point(380, 6)
        Me.txtSex.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtSex.Multiline = True
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(94, 20)
        Me.txtSex.TabIndex = 0
        Me.txtSex.Tag = "sex"
        '
        'UcCommonCompleteHuman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TheCompletionOfTheHumanSplitContainer)
        Me.DoubleBuffered = True
        Me.Name = "UcCommonCompleteHuman"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.TheCompletionOfTheHumanSplitContainer.Panel1.ResumeLayout(False)
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.ResumeLayout(False)
        Me.TheCompletionOfTheHumanSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class

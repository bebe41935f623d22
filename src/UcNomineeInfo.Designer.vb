Partial Class UcNomineeInfo
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.lblWorkTitle5 = New System.Windows.Forms.Label()
        Me.txtWorkTitle5 = New TextBoxEx()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.lblWorkTitle4 = New System.Windows.Forms.Label()
        Me.txtWorkTitle4 = New TextBoxEx()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.lblWorkTitle3 = New System.Windows.Forms.Label()
        Me.txtWorkTitle3 = New TextBoxEx()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.lblWorkTitle2 = New System.Windows.Forms.Label()
        Me.txtWorkTitle2 = New TextBoxEx()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.txtWorkStarted5 = New TextBoxEx()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.txtWorkStarted4 = New TextBoxEx()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.txtWorkStarted3 = New TextBoxEx()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.txtWorkStarted2 = New TextBoxEx()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.txtIdCard = New TextBoxEx()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblSubject2 = New TextBoxEx()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txtSubject1 = New TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtName = New TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtBirthDay = New TextBoxEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.txtSex = New TextBoxEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtAwardSchool = New TextBoxEx()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblFinalEducation = New System.Windows.Forms.Label()
        Me.txtFinalEducation = New TextBoxEx()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblDegree = New System.Windows.Forms.Label()
        Me.txtDegree = New TextBoxEx()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblSchool = New System.Windows.Forms.Label()
        Me.txtSchool = New TextBoxEx()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtTitle = New TextBoxEx()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.txtSubject2 = New TextBoxEx()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblSubject1 = New TextBoxEx()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtProfession = New TextBoxEx()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.txtAddress = New TextBoxEx()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.txtPostalCode = New TextBoxEx()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.txtEmail = New TextBoxEx()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtMobilePhone = New TextBoxEx()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.txtWorkStarted1 = New TextBoxEx()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.lblWorkTitle1 = New System.Windows.Forms.Label()
        Me.txtWorkTitle1 = New TextBoxEx()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.txtParttimeJob = New TextBoxEx()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txtSubHeading = New TextBoxEx()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.txtWorkUnit1 = New TextBoxEx()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.txtWorkUnit2 = New TextBoxEx()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.txtWorkUnit3 = New TextBoxEx()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.txtWorkUnit4 = New TextBoxEx()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.txtWorkUnit5 = New TextBoxEx()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtWorkPlace1 = New TextBoxEx()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.txtWorkPlace2 = New TextBoxEx()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.txtWorkPlace3 = New TextBoxEx()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.txtWorkPlace4 = New TextBoxEx()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.txtWorkPlace5 = New TextBoxEx()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.txtWorkEnding3 = New TextBoxEx()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.txtWorkEnding5 = New TextBoxEx()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.txtWorkEnding4 = New TextBoxEx()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.txtWorkEnding1 = New TextBoxEx()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.txtWorkEnding2 = New TextBoxEx()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.txtRecNo = New TextBoxEx()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.lblReviewGroup = New System.Windows.Forms.Label()
        Me.txtReviewGroup = New TextBoxEx()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(-5, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(722, 665)
        Me.Panel1.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel41, 11, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel40, 11, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel39, 11, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel38, 11, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel29, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel28, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel27, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel26, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel20, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 11, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel12, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel13, 11, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel16, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel17, 10, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel19, 10, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel21, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel24, 11, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel25, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 8, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 11, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel15, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel23, 7, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel34, 7, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel35, 7, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel36, 7, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel37, 7, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 7, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel22, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel30, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel31, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel32, 5, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel33, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel44, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel46, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel47, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel43, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel45, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel48, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel42, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 4, 6)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 18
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(722, 665)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label22
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label22, 2)
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(82, 342)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 30)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "开始时间"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(1, 311)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 30)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "身份证号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label17, 2)
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(484, 249)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 30)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "邮政编码"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(1, 249)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 30)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "通讯地址"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(538, 125)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 30)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "代码"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(82, 125)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 30)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "1"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(1, 125)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label10, 2)
        Me.Label10.Size = New System.Drawing.Size(80, 61)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "研究领域或方向"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 2)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(484, 94)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 30)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "职  称"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(484, 63)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 30)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "学 位"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 63)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 30)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "最后学历"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(396, 32)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 30)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "专  业"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1, 32)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 30)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "毕业院校"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(484, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 30)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "出生年月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(312, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 30)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "性别"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.lblWorkTitle5)
        Me.Panel41.Controls.Add(Me.txtWorkTitle5)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Location = New System.Drawing.Point(622, 497)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel41.Size = New System.Drawing.Size(99, 30)
        Me.Panel41.TabIndex = 45
        '
        'lblWorkTitle5
        '
        Me.lblWorkTitle5.Location = New System.Drawing.Point(61, 5)
        Me.lblWorkTitle5.Name = "lblWorkTitle5"
        Me.lblWorkTitle5.Size = New System.Drawing.Size(32, 19)
        Me.lblWorkTitle5.TabIndex = 5
        Me.lblWorkTitle5.Tag = ""
        Me.lblWorkTitle5.Visible = False
        '
        'txtWorkTitle5
        '
        Me.txtWorkTitle5.BackColor = System.Drawing.Color.White
        Me.txtWorkTitle5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkTitle5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkTitle5.Enabled = False
        Me.txtWorkTitle5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkTitle5.ForeColor = System.Drawing.Color.Black
        Me.txtWorkTitle5.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkTitle5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkTitle5.MaxByteLength = CType(0UI, UInteger)
        Me.txtWorkTitle5.Multiline = True
        Me.txtWorkTitle5.Name = "txtWorkTitle5"
        Me.txtWorkTitle5.ReadOnly = True
        Me.txtWorkTitle5.Size = New System.Drawing.Size(93, 20)
        Me.txtWorkTitle5.TabIndex = 0
        Me.txtWorkTitle5.Tag = "technicalTitle"
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.lblWorkTitle4)
        Me.Panel40.Controls.Add(Me.txtWorkTitle4)
        Me.Panel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel40.Location = New System.Drawing.Point(622, 466)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel40.Size = New System.Drawing.Size(99, 30)
        Me.Panel40.TabIndex = 39
        '
        'lblWorkTitle4
        '
        Me.lblWorkTitle4.Location = New System.Drawing.Point(61, 5)
        Me.lblWorkTitle4.Name = "lblWorkTitle4"
        Me.lblWorkTitle4.Size = New System.Drawing.Size(32, 19)
        Me.lblWorkTitle4.TabIndex = 5
        Me.lblWorkTitle4.Tag = ""
        Me.lblWorkTitle4.Visible = False
        '
        'txtWorkTitle4
        '
        Me.txtWorkTitle4.BackColor = System.Drawing.Color.White
        Me.txtWorkTitle4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkTitle4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkTitle4.Enabled = False
        Me.txtWorkTitle4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkTitle4.ForeColor = System.Drawing.Color.Black
        Me.txtWorkTitle4.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkTitle4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkTitle4.MaxByteLength = CType(0UI, UInteger)
        Me.txtWorkTitle4.Multiline = True
        Me.txtWorkTitle4.Name = "txtWorkTitle4"
        Me.txtWorkTitle4.ReadOnly = True
        Me.txtWorkTitle4.Size = New System.Drawing.Size(93, 20)
        Me.txtWorkTitle4.TabIndex = 0
        Me.txtWorkTitle4.Tag = "technicalTitle"
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.lblWorkTitle3)
        Me.Panel39.Controls.Add(Me.txtWorkTitle3)
        Me.Panel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel39.Location = New System.Drawing.Point(622, 435)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel39.Size = New System.Drawing.Size(99, 30)
        Me.Panel39.TabIndex = 34
        '
        'lblWorkTitle3
        '
        Me.lblWorkTitle3.Location = New System.Drawing.Point(61, 5)
        Me.lblWorkTitle3.Name = "lblWorkTitle3"
        Me.lblWorkTitle3.Size = New System.Drawing.Size(32, 19)
        Me.lblWorkTitle3.TabIndex = 5
        Me.lblWorkTitle3.Tag = ""
        Me.lblWorkTitle3.Visible = False
        '
        'txtWorkTitle3
        '
        Me.txtWorkTitle3.BackColor = System.Drawing.Color.White
        Me.txtWorkTitle3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkTitle3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkTitle3.Enabled = False
        Me.txtWorkTitle3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkTitle3.ForeColor = System.Drawing.Color.Black
        Me.txtWorkTitle3.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkTitle3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkTitle3.MaxByteLength = CType(0UI, UInteger)
        Me.txtWorkTitle3.Multiline = True
        Me.txtWorkTitle3.Name = "txtWorkTitle3"
        Me.txtWorkTitle3.ReadOnly = True
        Me.txtWorkTitle3.Size = New System.Drawing.Size(93, 20)
        Me.txtWorkTitle3.TabIndex = 0
        Me.txtWorkTitle3.Tag = "technicalTitle"
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.lblWorkTitle2)
        Me.Panel38.Controls.Add(Me.txtWorkTitle2)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Location = New System.Drawing.Point(622, 404)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel38.Size = New System.Drawing.Size(99, 30)
        Me.Panel38.TabIndex = 29
        '
        'lblWorkTitle2
        '
        Me.lblWorkTitle2.Location = New System.Drawing.Point(61, 6)
        Me.lblWorkTitle2.Name = "lblWorkTitle2"
        Me.lblWorkTitle2.Size = New System.Drawing.Size(32, 19)
        Me.lblWorkTitle2.TabIndex = 5
        Me.lblWorkTitle2.Tag = ""
        Me.lblWorkTitle2.Visible = False
        '
        'txtWorkTitle2
        '
        Me.txtWorkTitle2.BackColor = System.Drawing.Color.White
        Me.txtWorkTitle2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkTitle2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkTitle2.Enabled = False
        Me.txtWorkTitle2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkTitle2.ForeColor = System.Drawing.Color.Black
        Me.txtWorkTitle2.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkTitle2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkTitle2.MaxByteLength = CType(0UI, UInteger)
        Me.txtWorkTitle2.Multiline = True
        Me.txtWorkTitle2.Name = "txtWorkTitle2"
        Me.txtWorkTitle2.ReadOnly = True
        Me.txtWorkTitle2.Size = New System.Drawing.Size(93, 20)
        Me.txtWorkTitle2.TabIndex = 0
        Me.txtWorkTitle2.Tag = "technicalTitle"
        '
        'Panel29
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel29, 2)
        Me.Panel29.Controls.Add(Me.txtWorkStarted5)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Location = New System.Drawing.Point(82, 497)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel29.Size = New System.Drawing.Size(114, 30)
        Me.Panel29.TabIndex = 40
        '
        'txtWorkStarted5
        '
        Me.txtWorkStarted5.BackColor = System.Drawing.Color.White
        Me.txtWorkStarted5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkStarted5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkStarted5.Enabled = False
        Me.txtWorkStarted5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkStarted5.ForeColor = System.Drawing.Color.Black
        Me.txtWorkStarted5.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkStarted5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkStarted5.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkStarted5.Multiline = True
        Me.txtWorkStarted5.Name = "txtWorkStarted5"
        Me.txtWorkStarted5.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkStarted5.TabIndex = 0
        '
        'Panel28
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel28, 2)
        Me.Panel28.Controls.Add(Me.txtWorkStarted4)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel28.Location = New System.Drawing.Point(82, 466)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel28.Size = New System.Drawing.Size(114, 30)
        Me.Panel28.TabIndex = 35
        '
        'txtWorkStarted4
        '
        Me.txtWorkStarted4.BackColor = System.Drawing.Color.White
        Me.txtWorkStarted4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkStarted4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkStarted4.Enabled = False
        Me.txtWorkStarted4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkStarted4.ForeColor = System.Drawing.Color.Black
        Me.txtWorkStarted4.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkStarted4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkStarted4.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkStarted4.Multiline = True
        Me.txtWorkStarted4.Name = "txtWorkStarted4"
        Me.txtWorkStarted4.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkStarted4.TabIndex = 0
        '
        'Panel27
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel27, 2)
        Me.Panel27.Controls.Add(Me.txtWorkStarted3)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel27.Location = New System.Drawing.Point(82, 435)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel27.Size = New System.Drawing.Size(114, 30)
        Me.Panel27.TabIndex = 30
        '
        'txtWorkStarted3
        '
        Me.txtWorkStarted3.BackColor = System.Drawing.Color.White
        Me.txtWorkStarted3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkStarted3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkStarted3.Enabled = False
        Me.txtWorkStarted3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkStarted3.ForeColor = System.Drawing.Color.Black
        Me.txtWorkStarted3.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkStarted3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkStarted3.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkStarted3.Multiline = True
        Me.txtWorkStarted3.Name = "txtWorkStarted3"
        Me.txtWorkStarted3.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkStarted3.TabIndex = 0
        '
        'Panel26
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel26, 2)
        Me.Panel26.Controls.Add(Me.txtWorkStarted2)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(82, 404)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel26.Size = New System.Drawing.Size(114, 30)
        Me.Panel26.TabIndex = 25
        '
        'txtWorkStarted2
        '
        Me.txtWorkStarted2.BackColor = System.Drawing.Color.White
        Me.txtWorkStarted2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkStarted2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkStarted2.Enabled = False
        Me.txtWorkStarted2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkStarted2.ForeColor = System.Drawing.Color.Black
        Me.txtWorkStarted2.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkStarted2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkStarted2.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkStarted2.Multiline = True
        Me.txtWorkStarted2.Name = "txtWorkStarted2"
        Me.txtWorkStarted2.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkStarted2.TabIndex = 0
        '
        'Panel20
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel20, 11)
        Me.Panel20.Controls.Add(Me.txtIdCard)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(82, 311)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel20.Size = New System.Drawing.Size(639, 30)
        Me.Panel20.TabIndex = 19
        '
        'txtIdCard
        '
        Me.txtIdCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtIdCard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIdCard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIdCard.Enabled = False
        Me.txtIdCard.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtIdCard.ForeColor = System.Drawing.Color.Black
        Me.txtIdCard.Location = New System.Drawing.Point(3, 5)
        Me.txtIdCard.Margin = New System.Windows.Forms.Padding(0)
        Me.txtIdCard.MaxByteLength = CType(20UI, UInteger)
        Me.txtIdCard.Multiline = True
        Me.txtIdCard.Name = "txtIdCard"
        Me.txtIdCard.Size = New System.Drawing.Size(633, 20)
        Me.txtIdCard.TabIndex = 0
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.lblSubject2)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(622, 156)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel14.Size = New System.Drawing.Size(99, 30)
        Me.Panel14.TabIndex = 2
        '
        'lblSubject2
        '
        Me.lblSubject2.BackColor = System.Drawing.Color.White
        Me.lblSubject2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSubject2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubject2.Enabled = False
        Me.lblSubject2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.lblSubject2.ForeColor = System.Drawing.Color.Black
        Me.lblSubject2.Location = New System.Drawing.Point(3, 5)
        Me.lblSubject2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSubject2.MaxByteLength = CType(0UI, UInteger)
        Me.lblSubject2.Multiline = True
        Me.lblSubject2.Name = "lblSubject2"
        Me.lblSubject2.ReadOnly = True
        Me.lblSubject2.Size = New System.Drawing.Size(93, 20)
        Me.lblSubject2.TabIndex = 1
        '
        'Panel11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel11, 7)
        Me.Panel11.Controls.Add(Me.txtSubject1)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(133, 125)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel11.Size = New System.Drawing.Size(404, 30)
        Me.Panel11.TabIndex = 9
        '
        'txtSubject1
        '
        Me.txtSubject1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubject1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject1.Enabled = False
        Me.txtSubject1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSubject1.ForeColor = System.Drawing.Color.Black
        Me.txtSubject1.Location = New System.Drawing.Point(3, 5)
        Me.txtSubject1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSubject1.MaxByteLength = CType(0UI, UInteger)
        Me.txtSubject1.Multiline = True
        Me.txtSubject1.Name = "txtSubject1"
        Me.txtSubject1.ReadOnly = True
        Me.txtSubject1.Size = New System.Drawing.Size(398, 20)
        Me.txtSubject1.TabIndex = 0
        Me.txtSubject1.Tag = "subject"
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 4)
        Me.Panel3.Controls.Add(Me.txtName)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(82, 1)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel3.Size = New System.Drawing.Size(229, 30)
        Me.Panel3.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(3, 5)
        Me.txtName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtName.MaxByteLength = CType(30UI, UInteger)
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(223, 20)
        Me.txtName.TabIndex = 0
        '
        'Panel4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 2)
        Me.Panel4.Controls.Add(Me.txtBirthDay)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(577, 1)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel4.Size = New System.Drawing.Size(144, 30)
        Me.Panel4.TabIndex = 2
        '
        'txtBirthDay
        '
        Me.txtBirthDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBirthDay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBirthDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBirthDay.Enabled = False
        Me.txtBirthDay.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtBirthDay.ForeColor = System.Drawing.Color.Black
        Me.txtBirthDay.Location = New System.Drawing.Point(3, 5)
        Me.txtBirthDay.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBirthDay.MaxByteLength = CType(10UI, UInteger)
        Me.txtBirthDay.Multiline = True
        Me.txtBirthDay.Name = "txtBirthDay"
        Me.txtBirthDay.Size = New System.Drawing.Size(138, 20)
        Me.txtBirthDay.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblSex)
        Me.Panel2.Controls.Add(Me.txtSex)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(396, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel2.Size = New System.Drawing.Size(87, 30)
        Me.Panel2.TabIndex = 1
        '
        'lblSex
        '
        Me.lblSex.Location = New System.Drawing.Point(59, 6)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(32, 19)
        Me.lblSex.TabIndex = 2
        Me.lblSex.Visible = False
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSex.Enabled = False
        Me.txtSex.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSex.ForeColor = System.Drawing.Color.Black
        Me.txtSex.Location = New System.Drawing.Point(3, 5)
        Me.txtSex.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSex.MaxByteLength = CType(0UI, UInteger)
        Me.txtSex.Multiline = True
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(81, 20)
        Me.txtSex.TabIndex = 0
        Me.txtSex.Tag = "sex"
        '
        'Panel5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel5, 6)
        Me.Panel5.Controls.Add(Me.txtAwardSchool)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(82, 32)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel5.Size = New System.Drawing.Size(313, 30)
        Me.Panel5.TabIndex = 3
        '
        'txtAwardSchool
        '
        Me.txtAwardSchool.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardSchool.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardSchool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardSchool.Enabled = False
        Me.txtAwardSchool.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardSchool.ForeColor = System.Drawing.Color.Black
        Me.txtAwardSchool.Location = New System.Drawing.Point(3, 5)
        Me.txtAwardSchool.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAwardSchool.MaxByteLength = CType(40UI, UInteger)
        Me.txtAwardSchool.Multiline = True
        Me.txtAwardSchool.Name = "txtAwardSchool"
        Me.txtAwardSchool.Size = New System.Drawing.Size(307, 20)
        Me.txtAwardSchool.TabIndex = 0
        '
        'Panel7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel7, 7)
        Me.Panel7.Controls.Add(Me.lblFinalEducation)
        Me.Panel7.Controls.Add(Me.txtFinalEducation)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(82, 63)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel7.Size = New System.Drawing.Size(401, 30)
        Me.Panel7.TabIndex = 5
        '
        'lblFinalEducation
        '
        Me.lblFinalEducation.Location = New System.Drawing.Point(363, 5)
        Me.lblFinalEducation.Name = "lblFinalEducation"
        Me.lblFinalEducation.Size = New System.Drawing.Size(32, 19)
        Me.lblFinalEducation.TabIndex = 4
        Me.lblFinalEducation.Visible = False
        '
        'txtFinalEducation
        '
        Me.txtFinalEducation.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtFinalEducation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFinalEducation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFinalEducation.Enabled = False
        Me.txtFinalEducation.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtFinalEducation.ForeColor = System.Drawing.Color.Black
        Me.txtFinalEducation.Location = New System.Drawing.Point(3, 5)
        Me.txtFinalEducation.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFinalEducation.MaxByteLength = CType(0UI, UInteger)
        Me.txtFinalEducation.Multiline = True
        Me.txtFinalEducation.Name = "txtFinalEducation"
        Me.txtFinalEducation.ReadOnly = True
        Me.txtFinalEducation.Size = New System.Drawing.Size(395, 20)
        Me.txtFinalEducation.TabIndex = 0
        Me.txtFinalEducation.Tag = "degreeOfEducation"
        '
        'Panel8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel8, 2)
        Me.Panel8.Controls.Add(Me.lblDegree)
        Me.Panel8.Controls.Add(Me.txtDegree)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(577, 63)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel8.Size = New System.Drawing.Size(144, 30)
        Me.Panel8.TabIndex = 6
        '
        'lblDegree
        '
        Me.lblDegree.Location = New System.Drawing.Point(106, 6)
        Me.lblDegree.Name = "lblDegree"
        Me.lblDegree.Size = New System.Drawing.Size(32, 19)
        Me.lblDegree.TabIndex = 3
        Me.lblDegree.Visible = False
        '
        'txtDegree
        '
        Me.txtDegree.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDegree.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDegree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDegree.Enabled = False
        Me.txtDegree.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtDegree.ForeColor = System.Drawing.Color.Black
        Me.txtDegree.Location = New System.Drawing.Point(3, 5)
        Me.txtDegree.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDegree.MaxByteLength = CType(0UI, UInteger)
        Me.txtDegree.Multiline = True
        Me.txtDegree.Name = "txtDegree"
        Me.txtDegree.ReadOnly = True
        Me.txtDegree.Size = New System.Drawing.Size(138, 20)
        Me.txtDegree.TabIndex = 0
        Me.txtDegree.Tag = "degree"
        '
        'Panel9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel9, 7)
        Me.Panel9.Controls.Add(Me.lblSchool)
        Me.Panel9.Controls.Add(Me.txtSchool)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(82, 94)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel9.Size = New System.Drawing.Size(401, 30)
        Me.Panel9.TabIndex = 7
        '
        'lblSchool
        '
        Me.lblSchool.Location = New System.Drawing.Point(363, 6)
        Me.lblSchool.Name = "lblSchool"
        Me.lblSchool.Size = New System.Drawing.Size(32, 19)
        Me.lblSchool.TabIndex = 3
        Me.lblSchool.Visible = False
        '
        'txtSchool
        '
        Me.txtSchool.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSchool.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSchool.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSchool.Enabled = False
        Me.txtSchool.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSchool.ForeColor = System.Drawing.Color.Black
        Me.txtSchool.Location = New System.Drawing.Point(3, 5)
        Me.txtSchool.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSchool.MaxByteLength = CType(0UI, UInteger)
        Me.txtSchool.Multiline = True
        Me.txtSchool.Name = "txtSchool"
        Me.txtSchool.ReadOnly = True
        Me.txtSchool.Size = New System.Drawing.Size(395, 20)
        Me.txtSchool.TabIndex = 0
        Me.txtSchool.Tag = "recUnit"
        '
        'Panel10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel10, 2)
        Me.Panel10.Controls.Add(Me.lblTitle)
        Me.Panel10.Controls.Add(Me.txtTitle)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(577, 94)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel10.Size = New System.Drawing.Size(144, 30)
        Me.Panel10.TabIndex = 8
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(106, 5)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(32, 19)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Tag = ""
        Me.lblTitle.Visible = False
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTitle.Enabled = False
        Me.txtTitle.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtTitle.ForeColor = System.Drawing.Color.Black
        Me.txtTitle.Location = New System.Drawing.Point(3, 5)
        Me.txtTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTitle.MaxByteLength = CType(0UI, UInteger)
        Me.txtTitle.Multiline = True
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(138, 20)
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.Tag = "technicalTitle"
        '
        'Panel12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel12, 7)
        Me.Panel12.Controls.Add(Me.txtSubject2)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(133, 156)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel12.Size = New System.Drawing.Size(404, 30)
        Me.Panel12.TabIndex = 11
        '
        'txtSubject2
        '
        Me.txtSubject2.BackColor = System.Drawing.Color.White
        Me.txtSubject2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject2.Enabled = False
        Me.txtSubject2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSubject2.ForeColor = System.Drawing.Color.Black
        Me.txtSubject2.Location = New System.Drawing.Point(3, 5)
        Me.txtSubject2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSubject2.MaxByteLength = CType(0UI, UInteger)
        Me.txtSubject2.Multiline = True
        Me.txtSubject2.Name = "txtSubject2"
        Me.txtSubject2.ReadOnly = True
        Me.txtSubject2.Size = New System.Drawing.Size(398, 20)
        Me.txtSubject2.TabIndex = 0
        Me.txtSubject2.Tag = "subject"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.lblSubject1)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(622, 125)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel13.Size = New System.Drawing.Size(99, 30)
        Me.Panel13.TabIndex = 10
        '
        'lblSubject1
        '
        Me.lblSubject1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSubject1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSubject1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubject1.Enabled = False
        Me.lblSubject1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.lblSubject1.ForeColor = System.Drawing.Color.Black
        Me.lblSubject1.Location = New System.Drawing.Point(3, 5)
        Me.lblSubject1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSubject1.MaxByteLength = CType(0UI, UInteger)
        Me.lblSubject1.Multiline = True
        Me.lblSubject1.Name = "lblSubject1"
        Me.lblSubject1.ReadOnly = True
        Me.lblSubject1.Size = New System.Drawing.Size(93, 20)
        Me.lblSubject1.TabIndex = 1
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 4)
        Me.Panel6.Controls.Add(Me.txtProfession)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(484, 32)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel6.Size = New System.Drawing.Size(237, 30)
        Me.Panel6.TabIndex = 4
        '
        'txtProfession
        '
        Me.txtProfession.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProfession.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProfession.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProfession.Enabled = False
        Me.txtProfession.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtProfession.ForeColor = System.Drawing.Color.Black
        Me.txtProfession.Location = New System.Drawing.Point(3, 5)
        Me.txtProfession.Margin = New System.Windows.Forms.Padding(0)
        Me.txtProfession.MaxByteLength = CType(30UI, UInteger)
        Me.txtProfession.Multiline = True
        Me.txtProfession.Name = "txtProfession"
        Me.txtProfession.Size = New System.Drawing.Size(231, 20)
        Me.txtProfession.TabIndex = 0
        '
        'Panel16
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel16, 7)
        Me.Panel16.Controls.Add(Me.txtAddress)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(82, 249)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel16.Size = New System.Drawing.Size(401, 30)
        Me.Panel16.TabIndex = 15
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAddress.Enabled = False
        Me.txtAddress.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAddress.ForeColor = System.Drawing.Color.Black
        Me.txtAddress.Location = New System.Drawing.Point(3, 5)
        Me.txtAddress.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAddress.MaxByteLength = CType(100UI, UInteger)
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(395, 20)
        Me.txtAddress.TabIndex = 0
        '
        'Panel17
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel17, 2)
        Me.Panel17.Controls.Add(Me.txtPostalCode)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(577, 249)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel17.Size = New System.Drawing.Size(144, 30)
        Me.Panel17.TabIndex = 16
        '
        'txtPostalCode
        '
        Me.txtPostalCode.BackColor = System.Drawing.Color.White
        Me.txtPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostalCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPostalCode.Enabled = False
        Me.txtPostalCode.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtPostalCode.ForeColor = System.Drawing.Color.Black
        Me.txtPostalCode.Location = New System.Drawing.Point(3, 5)
        Me.txtPostalCode.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPostalCode.MaxByteLength = CType(6UI, UInteger)
        Me.txtPostalCode.Multiline = True
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(138, 20)
        Me.txtPostalCode.TabIndex = 1
        '
        'Panel18
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel18, 7)
        Me.Panel18.Controls.Add(Me.txtEmail)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(82, 280)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel18.Size = New System.Drawing.Size(401, 30)
        Me.Panel18.TabIndex = 17
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.Enabled = False
        Me.txtEmail.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtEmail.ForeColor = System.Drawing.Color.Black
        Me.txtEmail.Location = New System.Drawing.Point(3, 5)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEmail.MaxByteLength = CType(100UI, UInteger)
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(395, 20)
        Me.txtEmail.TabIndex = 0
        '
        'Panel19
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel19, 2)
        Me.Panel19.Controls.Add(Me.txtMobilePhone)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(577, 280)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel19.Size = New System.Drawing.Size(144, 30)
        Me.Panel19.TabIndex = 18
        '
        'txtMobilePhone
        '
        Me.txtMobilePhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMobilePhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMobilePhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMobilePhone.Enabled = False
        Me.txtMobilePhone.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtMobilePhone.ForeColor = System.Drawing.Color.Black
        Me.txtMobilePhone.Location = New System.Drawing.Point(3, 5)
        Me.txtMobilePhone.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMobilePhone.MaxByteLength = CType(11UI, UInteger)
        Me.txtMobilePhone.Multiline = True
        Me.txtMobilePhone.Name = "txtMobilePhone"
        Me.txtMobilePhone.Size = New System.Drawing.Size(138, 20)
        Me.txtMobilePhone.TabIndex = 1
        '
        'Panel21
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel21, 2)
        Me.Panel21.Controls.Add(Me.txtWorkStarted1)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(82, 373)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel21.Size = New System.Drawing.Size(114, 30)
        Me.Panel21.TabIndex = 20
        '
        'txtWorkStarted1
        '
        Me.txtWorkStarted1.BackColor = System.Drawing.Color.White
        Me.txtWorkStarted1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkStarted1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkStarted1.Enabled = False
        Me.txtWorkStarted1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkStarted1.ForeColor = System.Drawing.Color.Black
        Me.txtWorkStarted1.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkStarted1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkStarted1.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkStarted1.Multiline = True
        Me.txtWorkStarted1.Name = "txtWorkStarted1"
        Me.txtWorkStarted1.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkStarted1.TabIndex = 0
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.lblWorkTitle1)
        Me.Panel24.Controls.Add(Me.txtWorkTitle1)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(622, 373)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel24.Size = New System.Drawing.Size(99, 30)
        Me.Panel24.TabIndex = 24
        '
        'lblWorkTitle1
        '
        Me.lblWorkTitle1.Location = New System.Drawing.Point(61, 6)
        Me.lblWorkTitle1.Name = "lblWorkTitle1"
        Me.lblWorkTitle1.Size = New System.Drawing.Size(32, 19)
        Me.lblWorkTitle1.TabIndex = 5
        Me.lblWorkTitle1.Tag = ""
        Me.lblWorkTitle1.Visible = False
        '
        'txtWorkTitle1
        '
        Me.txtWorkTitle1.BackColor = System.Drawing.Color.White
        Me.txtWorkTitle1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkTitle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkTitle1.Enabled = False
        Me.txtWorkTitle1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkTitle1.ForeColor = System.Drawing.Color.Black
        Me.txtWorkTitle1.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkTitle1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkTitle1.MaxByteLength = CType(0UI, UInteger)
        Me.txtWorkTitle1.Multiline = True
        Me.txtWorkTitle1.Name = "txtWorkTitle1"
        Me.txtWorkTitle1.ReadOnly = True
        Me.txtWorkTitle1.Size = New System.Drawing.Size(93, 20)
        Me.txtWorkTitle1.TabIndex = 0
        Me.txtWorkTitle1.Tag = "technicalTitle"
        '
        'Panel25
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel25, 12)
        Me.Panel25.Controls.Add(Me.txtParttimeJob)
        Me.Panel25.Controls.Add(Me.Label26)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(1, 528)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(720, 136)
        Me.Panel25.TabIndex = 37
        '
        'txtParttimeJob
        '
        Me.txtParttimeJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtParttimeJob.BackColor = System.Drawing.Color.White
        Me.txtParttimeJob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtParttimeJob.Enabled = False
        Me.txtParttimeJob.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtParttimeJob.ForeColor = System.Drawing.Color.Black
        Me.txtParttimeJob.Location = New System.Drawing.Point(8, 27)
        Me.txtParttimeJob.Margin = New System.Windows.Forms.Padding(0)
        Me.txtParttimeJob.MaxByteLength = CType(200UI, UInteger)
        Me.txtParttimeJob.Multiline = True
        Me.txtParttimeJob.Name = "txtParttimeJob"
        Me.txtParttimeJob.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtParttimeJob.Size = New System.Drawing.Size(713, 110)
        Me.txtParttimeJob.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Green
        Me.Label26.Location = New System.Drawing.Point(3, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(179, 12)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "主要学术兼职：（限输入100字）"
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1, 1)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 30)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "姓   名"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(1, 94)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 30)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "所在学校"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(82, 156)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 30)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label14, 2)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(538, 156)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 30)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "代码"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(1, 280)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 30)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "电子信箱"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label19, 2)
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(484, 280)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 30)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "手机号码"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(1, 342)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label21, 6)
        Me.Label21.Size = New System.Drawing.Size(80, 185)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "被提名人工作简历"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(622, 342)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(99, 30)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "职务、职称"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(1, 218)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 30)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "主题词"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel15, 11)
        Me.Panel15.Controls.Add(Me.txtSubHeading)
        Me.Panel15.Location = New System.Drawing.Point(82, 218)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel15.Size = New System.Drawing.Size(639, 30)
        Me.Panel15.TabIndex = 14
        '
        'txtSubHeading
        '
        Me.txtSubHeading.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubHeading.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubHeading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubHeading.Enabled = False
        Me.txtSubHeading.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSubHeading.ForeColor = System.Drawing.Color.Black
        Me.txtSubHeading.Location = New System.Drawing.Point(3, 5)
        Me.txtSubHeading.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSubHeading.MaxByteLength = CType(70UI, UInteger)
        Me.txtSubHeading.Multiline = True
        Me.txtSubHeading.Name = "txtSubHeading"
        Me.txtSubHeading.Size = New System.Drawing.Size(633, 20)
        Me.txtSubHeading.TabIndex = 0
        '
        'Panel23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel23, 4)
        Me.Panel23.Controls.Add(Me.txtWorkUnit1)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(396, 373)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel23.Size = New System.Drawing.Size(225, 30)
        Me.Panel23.TabIndex = 23
        '
        'txtWorkUnit1
        '
        Me.txtWorkUnit1.BackColor = System.Drawing.Color.White
        Me.txtWorkUnit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkUnit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkUnit1.Enabled = False
        Me.txtWorkUnit1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkUnit1.ForeColor = System.Drawing.Color.Black
        Me.txtWorkUnit1.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkUnit1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkUnit1.MaxByteLength = CType(70UI, UInteger)
        Me.txtWorkUnit1.Multiline = True
        Me.txtWorkUnit1.Name = "txtWorkUnit1"
        Me.txtWorkUnit1.Size = New System.Drawing.Size(219, 20)
        Me.txtWorkUnit1.TabIndex = 0
        '
        'Panel34
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel34, 4)
        Me.Panel34.Controls.Add(Me.txtWorkUnit2)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(396, 404)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel34.Size = New System.Drawing.Size(225, 30)
        Me.Panel34.TabIndex = 28
        '
        'txtWorkUnit2
        '
        Me.txtWorkUnit2.BackColor = System.Drawing.Color.White
        Me.txtWorkUnit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkUnit2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkUnit2.Enabled = False
        Me.txtWorkUnit2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkUnit2.ForeColor = System.Drawing.Color.Black
        Me.txtWorkUnit2.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkUnit2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkUnit2.MaxByteLength = CType(70UI, UInteger)
        Me.txtWorkUnit2.Multiline = True
        Me.txtWorkUnit2.Name = "txtWorkUnit2"
        Me.txtWorkUnit2.Size = New System.Drawing.Size(219, 20)
        Me.txtWorkUnit2.TabIndex = 0
        '
        'Panel35
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel35, 4)
        Me.Panel35.Controls.Add(Me.txtWorkUnit3)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(396, 435)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel35.Size = New System.Drawing.Size(225, 30)
        Me.Panel35.TabIndex = 33
        '
        'txtWorkUnit3
        '
        Me.txtWorkUnit3.BackColor = System.Drawing.Color.White
        Me.txtWorkUnit3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkUnit3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkUnit3.Enabled = False
        Me.txtWorkUnit3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkUnit3.ForeColor = System.Drawing.Color.Black
        Me.txtWorkUnit3.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkUnit3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkUnit3.MaxByteLength = CType(70UI, UInteger)
        Me.txtWorkUnit3.Multiline = True
        Me.txtWorkUnit3.Name = "txtWorkUnit3"
        Me.txtWorkUnit3.Size = New System.Drawing.Size(219, 20)
        Me.txtWorkUnit3.TabIndex = 0
        '
        'Panel36
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel36, 4)
        Me.Panel36.Controls.Add(Me.txtWorkUnit4)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(396, 466)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel36.Size = New System.Drawing.Size(225, 30)
        Me.Panel36.TabIndex = 38
        '
        'txtWorkUnit4
        '
        Me.txtWorkUnit4.BackColor = System.Drawing.Color.White
        Me.txtWorkUnit4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkUnit4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkUnit4.Enabled = False
        Me.txtWorkUnit4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkUnit4.ForeColor = System.Drawing.Color.Black
        Me.txtWorkUnit4.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkUnit4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkUnit4.MaxByteLength = CType(70UI, UInteger)
        Me.txtWorkUnit4.Multiline = True
        Me.txtWorkUnit4.Name = "txtWorkUnit4"
        Me.txtWorkUnit4.Size = New System.Drawing.Size(219, 20)
        Me.txtWorkUnit4.TabIndex = 0
        '
        'Panel37
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel37, 4)
        Me.Panel37.Controls.Add(Me.txtWorkUnit5)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel37.Location = New System.Drawing.Point(396, 497)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel37.Size = New System.Drawing.Size(225, 30)
        Me.Panel37.TabIndex = 43
        '
        'txtWorkUnit5
        '
        Me.txtWorkUnit5.BackColor = System.Drawing.Color.White
        Me.txtWorkUnit5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkUnit5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkUnit5.Enabled = False
        Me.txtWorkUnit5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkUnit5.ForeColor = System.Drawing.Color.Black
        Me.txtWorkUnit5.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkUnit5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkUnit5.MaxByteLength = CType(70UI, UInteger)
        Me.txtWorkUnit5.Multiline = True
        Me.txtWorkUnit5.Name = "txtWorkUnit5"
        Me.txtWorkUnit5.Size = New System.Drawing.Size(219, 20)
        Me.txtWorkUnit5.TabIndex = 0
        '
        'Label24
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label24, 4)
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label24.Location = New System.Drawing.Point(399, 342)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(219, 30)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "工作单位"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label23, 2)
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(312, 342)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 30)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "地 点"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel22, 2)
        Me.Panel22.Controls.Add(Me.txtWorkPlace1)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(312, 373)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel22.Size = New System.Drawing.Size(83, 30)
        Me.Panel22.TabIndex = 22
        '
        'txtWorkPlace1
        '
        Me.txtWorkPlace1.BackColor = System.Drawing.Color.White
        Me.txtWorkPlace1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkPlace1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkPlace1.Enabled = False
        Me.txtWorkPlace1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkPlace1.ForeColor = System.Drawing.Color.Black
        Me.txtWorkPlace1.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkPlace1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkPlace1.MaxByteLength = CType(50UI, UInteger)
        Me.txtWorkPlace1.Multiline = True
        Me.txtWorkPlace1.Name = "txtWorkPlace1"
        Me.txtWorkPlace1.Size = New System.Drawing.Size(77, 20)
        Me.txtWorkPlace1.TabIndex = 0
        '
        'Panel30
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel30, 2)
        Me.Panel30.Controls.Add(Me.txtWorkPlace2)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(312, 404)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel30.Size = New System.Drawing.Size(83, 30)
        Me.Panel30.TabIndex = 27
        '
        'txtWorkPlace2
        '
        Me.txtWorkPlace2.BackColor = System.Drawing.Color.White
        Me.txtWorkPlace2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkPlace2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkPlace2.Enabled = False
        Me.txtWorkPlace2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkPlace2.ForeColor = System.Drawing.Color.Black
        Me.txtWorkPlace2.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkPlace2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkPlace2.MaxByteLength = CType(50UI, UInteger)
        Me.txtWorkPlace2.Multiline = True
        Me.txtWorkPlace2.Name = "txtWorkPlace2"
        Me.txtWorkPlace2.Size = New System.Drawing.Size(77, 20)
        Me.txtWorkPlace2.TabIndex = 0
        '
        'Panel31
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel31, 2)
        Me.Panel31.Controls.Add(Me.txtWorkPlace3)
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel31.Location = New System.Drawing.Point(312, 435)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel31.Size = New System.Drawing.Size(83, 30)
        Me.Panel31.TabIndex = 32
        '
        'txtWorkPlace3
        '
        Me.txtWorkPlace3.BackColor = System.Drawing.Color.White
        Me.txtWorkPlace3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkPlace3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkPlace3.Enabled = False
        Me.txtWorkPlace3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkPlace3.ForeColor = System.Drawing.Color.Black
        Me.txtWorkPlace3.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkPlace3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkPlace3.MaxByteLength = CType(50UI, UInteger)
        Me.txtWorkPlace3.Multiline = True
        Me.txtWorkPlace3.Name = "txtWorkPlace3"
        Me.txtWorkPlace3.Size = New System.Drawing.Size(77, 20)
        Me.txtWorkPlace3.TabIndex = 0
        '
        'Panel32
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel32, 2)
        Me.Panel32.Controls.Add(Me.txtWorkPlace4)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel32.Location = New System.Drawing.Point(312, 466)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel32.Size = New System.Drawing.Size(83, 30)
        Me.Panel32.TabIndex = 37
        '
        'txtWorkPlace4
        '
        Me.txtWorkPlace4.BackColor = System.Drawing.Color.White
        Me.txtWorkPlace4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkPlace4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkPlace4.Enabled = False
        Me.txtWorkPlace4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkPlace4.ForeColor = System.Drawing.Color.Black
        Me.txtWorkPlace4.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkPlace4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkPlace4.MaxByteLength = CType(50UI, UInteger)
        Me.txtWorkPlace4.Multiline = True
        Me.txtWorkPlace4.Name = "txtWorkPlace4"
        Me.txtWorkPlace4.Size = New System.Drawing.Size(77, 20)
        Me.txtWorkPlace4.TabIndex = 0
        '
        'Panel33
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel33, 2)
        Me.Panel33.Controls.Add(Me.txtWorkPlace5)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Location = New System.Drawing.Point(312, 497)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel33.Size = New System.Drawing.Size(83, 30)
        Me.Panel33.TabIndex = 42
        '
        'txtWorkPlace5
        '
        Me.txtWorkPlace5.BackColor = System.Drawing.Color.White
        Me.txtWorkPlace5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkPlace5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkPlace5.Enabled = False
        Me.txtWorkPlace5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWorkPlace5.ForeColor = System.Drawing.Color.Black
        Me.txtWorkPlace5.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkPlace5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkPlace5.MaxByteLength = CType(50UI, UInteger)
        Me.txtWorkPlace5.Multiline = True
        Me.txtWorkPlace5.Name = "txtWorkPlace5"
        Me.txtWorkPlace5.Size = New System.Drawing.Size(77, 20)
        Me.txtWorkPlace5.TabIndex = 0
        '
        'Label31
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label31, 2)
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label31.Location = New System.Drawing.Point(200, 342)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 30)
        Me.Label31.TabIndex = 49
        Me.Label31.Text = "结束时间"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel44
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel44, 2)
        Me.Panel44.Controls.Add(Me.txtWorkEnding3)
        Me.Panel44.Location = New System.Drawing.Point(197, 435)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel44.Size = New System.Drawing.Size(114, 30)
        Me.Panel44.TabIndex = 31
        '
        'txtWorkEnding3
        '
        Me.txtWorkEnding3.BackColor = System.Drawing.Color.White
        Me.txtWorkEnding3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkEnding3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkEnding3.Enabled = False
        Me.txtWorkEnding3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWorkEnding3.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkEnding3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkEnding3.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkEnding3.Multiline = True
        Me.txtWorkEnding3.Name = "txtWorkEnding3"
        Me.txtWorkEnding3.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkEnding3.TabIndex = 1
        '
        'Panel46
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel46, 2)
        Me.Panel46.Controls.Add(Me.txtWorkEnding5)
        Me.Panel46.Location = New System.Drawing.Point(197, 497)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel46.Size = New System.Drawing.Size(114, 30)
        Me.Panel46.TabIndex = 41
        '
        'txtWorkEnding5
        '
        Me.txtWorkEnding5.BackColor = System.Drawing.Color.White
        Me.txtWorkEnding5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkEnding5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkEnding5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWorkEnding5.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkEnding5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkEnding5.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkEnding5.Multiline = True
        Me.txtWorkEnding5.Name = "txtWorkEnding5"
        Me.txtWorkEnding5.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkEnding5.TabIndex = 1
        '
        'Panel47
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel47, 2)
        Me.Panel47.Controls.Add(Me.txtWorkEnding4)
        Me.Panel47.Location = New System.Drawing.Point(197, 466)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel47.Size = New System.Drawing.Size(114, 30)
        Me.Panel47.TabIndex = 36
        '
        'txtWorkEnding4
        '
        Me.txtWorkEnding4.BackColor = System.Drawing.Color.White
        Me.txtWorkEnding4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkEnding4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkEnding4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWorkEnding4.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkEnding4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkEnding4.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkEnding4.Multiline = True
        Me.txtWorkEnding4.Name = "txtWorkEnding4"
        Me.txtWorkEnding4.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkEnding4.TabIndex = 1
        '
        'Panel43
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel43, 2)
        Me.Panel43.Controls.Add(Me.txtWorkEnding1)
        Me.Panel43.Location = New System.Drawing.Point(197, 373)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel43.Size = New System.Drawing.Size(114, 30)
        Me.Panel43.TabIndex = 21
        '
        'txtWorkEnding1
        '
        Me.txtWorkEnding1.BackColor = System.Drawing.Color.White
        Me.txtWorkEnding1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkEnding1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkEnding1.Enabled = False
        Me.txtWorkEnding1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWorkEnding1.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkEnding1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkEnding1.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkEnding1.Multiline = True
        Me.txtWorkEnding1.Name = "txtWorkEnding1"
        Me.txtWorkEnding1.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkEnding1.TabIndex = 0
        '
        'Panel45
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel45, 2)
        Me.Panel45.Controls.Add(Me.txtWorkEnding2)
        Me.Panel45.Location = New System.Drawing.Point(197, 404)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel45.Size = New System.Drawing.Size(114, 30)
        Me.Panel45.TabIndex = 26
        '
        'txtWorkEnding2
        '
        Me.txtWorkEnding2.BackColor = System.Drawing.Color.White
        Me.txtWorkEnding2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkEnding2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWorkEnding2.Enabled = False
        Me.txtWorkEnding2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWorkEnding2.Location = New System.Drawing.Point(3, 5)
        Me.txtWorkEnding2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtWorkEnding2.MaxByteLength = CType(10UI, UInteger)
        Me.txtWorkEnding2.Multiline = True
        Me.txtWorkEnding2.Name = "txtWorkEnding2"
        Me.txtWorkEnding2.Size = New System.Drawing.Size(108, 20)
        Me.txtWorkEnding2.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label32.Location = New System.Drawing.Point(4, 187)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(74, 30)
        Me.Label32.TabIndex = 55
        Me.Label32.Text = "推荐号"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel48, 3)
        Me.Panel48.Controls.Add(Me.txtRecNo)
        Me.Panel48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel48.Location = New System.Drawing.Point(82, 187)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel48.Size = New System.Drawing.Size(174, 30)
        Me.Panel48.TabIndex = 12
        '
        'txtRecNo
        '
        Me.txtRecNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecNo.Enabled = False
        Me.txtRecNo.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtRecNo.Location = New System.Drawing.Point(3, 5)
        Me.txtRecNo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRecNo.MaxByteLength = CType(8UI, UInteger)
        Me.txtRecNo.Multiline = True
        Me.txtRecNo.Name = "txtRecNo"
        Me.txtRecNo.Size = New System.Drawing.Size(168, 20)
        Me.txtRecNo.TabIndex = 0
        '
        'Panel42
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel42, 6)
        Me.Panel42.Controls.Add(Me.lblReviewGroup)
        Me.Panel42.Controls.Add(Me.txtReviewGroup)
        Me.Panel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel42.Location = New System.Drawing.Point(355, 187)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel42.Size = New System.Drawing.Size(366, 30)
        Me.Panel42.TabIndex = 13
        '
        'lblReviewGroup
        '
        Me.lblReviewGroup.Location = New System.Drawing.Point(550, 6)
        Me.lblReviewGroup.Name = "lblReviewGroup"
        Me.lblReviewGroup.Size = New System.Drawing.Size(32, 19)
        Me.lblReviewGroup.TabIndex = 5
        Me.lblReviewGroup.Visible = False
        '
        'txtReviewGroup
        '
        Me.txtReviewGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtReviewGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReviewGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReviewGroup.Enabled = False
        Me.txtReviewGroup.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtReviewGroup.ForeColor = System.Drawing.Color.Black
        Me.txtReviewGroup.Location = New System.Drawing.Point(3, 5)
        Me.txtReviewGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReviewGroup.MaxByteLength = CType(0UI, UInteger)
        Me.txtReviewGroup.Multiline = True
        Me.txtReviewGroup.Name = "txtReviewGroup"
        Me.txtReviewGroup.ReadOnly = True
        Me.txtReviewGroup.Size = New System.Drawing.Size(360, 20)
        Me.txtReviewGroup.TabIndex = 1
        Me.txtReviewGroup.Tag = "reviewGroup"
        '
        'Label29
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label29, 2)
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(257, 187)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(97, 30)
        Me.Label29.TabIndex = 46
        Me.Label29.Text = "学科评审组"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(373, 659)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 12)
        Me.Label27.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(389, 696)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(0, 12)
        Me.Label28.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(436, 705)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 12)
        Me.Label30.TabIndex = 6
        Me.Label30.Visible = False
        '
        'UcNomineeInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UcNomineeInfo"
        Me.Size = New System.Drawing.Size(692, 594)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class

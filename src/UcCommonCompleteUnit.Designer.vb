<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcCommonCompleteUnit
    Inherits System.Windows.Forms.UserControl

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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TheCompletionOfTheHumanSplitContainer = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.排名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.单位名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.所在地 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.单位性质 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.传真 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.联系人 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.联系电话 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.移动电话 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.通讯地址 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.邮政编码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.电子信箱 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.贡献 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.所在地代码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.单位性质代码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.txtMobileTelephone = New System.Windows.Forms.TextBox
        Me.txtLinkPhone = New System.Windows.Forms.TextBox
        Me.txtLinkman = New System.Windows.Forms.TextBox
        Me.txtFacsimile = New System.Windows.Forms.TextBox
        Me.txtCompanyNature = New System.Windows.Forms.TextBox
        Me.txtRanking = New System.Windows.Forms.TextBox
        Me.txtCompanyAddress = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtPostalAddress = New System.Windows.Forms.TextBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.lblCompanyNatureCode = New System.Windows.Forms.Label
        Me.lblCompanyAddressCode = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtContribute = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtCompany = New System.Windows.Forms.TextBox
        Me.TheCompletionOfTheHumanSplitContainer.Panel1.SuspendLayout()
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.SuspendLayout()
        Me.TheCompletionOfTheHumanSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TheCompletionOfTheHumanSplitContainer
        '
        Me.TheCompletionOfTheHumanSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.TheCompletionOfTheHumanSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.TheCompletionOfTheHumanSplitContainer.SplitterDistance = 100
        Me.TheCompletionOfTheHumanSplitContainer.SplitterWidth = 1
        Me.TheCompletionOfTheHumanSplitContainer.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.排名, Me.单位名称, Me.所在地, Me.单位性质, Me.传真, Me.联系人, Me.联系电话, Me.移动电话, Me.通讯地址, Me.邮政编码, Me.电子信箱, Me.贡献, Me.所在地代码, Me.单位性质代码})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(780, 100)
        Me.DataGridView1.TabIndex = 1
        '
        '排名
        '
        Me.排名.HeaderText = "排名"
        Me.排名.Name = "排名"
        Me.排名.Width = 54
        '
        '单位名称
        '
        Me.单位名称.HeaderText = "单位名称"
        Me.单位名称.Name = "单位名称"
        Me.单位名称.Width = 150
        '
        '所在地
        '
        Me.所在地.HeaderText = "所在地"
        Me.所在地.Name = "所在地"
        Me.所在地.Width = 120
        '
        '单位性质
        '
        Me.单位性质.HeaderText = "单位性质"
        Me.单位性质.Name = "单位性质"
        '
        '传真
        '
        Me.传真.HeaderText = "传真"
        Me.传真.Name = "传真"
        '
        '联系人
        '
        Me.联系人.HeaderText = "联系人"
        Me.联系人.Name = "联系人"
        '
        '联系电话
        '
        Me.联系电话.HeaderText = "联系电话"
        Me.联系电话.Name = "联系电话"
        Me.联系电话.Width = 110
        '
        '移动电话
        '
        Me.移动电话.HeaderText = "移动电话"
        Me.移动电话.Name = "移动电话"
        Me.移动电话.Visible = False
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
        '电子信箱
        '
        Me.电子信箱.HeaderText = "电子信箱"
        Me.电子信箱.Name = "电子信箱"
        Me.电子信箱.Visible = False
        '
        '贡献
        '
        Me.贡献.HeaderText = "贡献"
        Me.贡献.Name = "贡献"
        Me.贡献.Visible = False
        '
        '所在地代码
        '
        Me.所在地代码.HeaderText = "所在地代码"
        Me.所在地代码.Name = "所在地代码"
        Me.所在地代码.Visible = False
        '
        '单位性质代码
        '
        Me.单位性质代码.HeaderText = "单位性质代码"
        Me.单位性质代码.Name = "单位性质代码"
        Me.单位性质代码.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtPostalCode, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtMobileTelephone, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLinkPhone, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtLinkman, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFacsimile, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCompanyNature, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRanking, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCompanyAddress, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(20, 10)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(715, 323)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'txtPostalCode
        '
        Me.txtPostalCode.BackColor = System.Drawing.Color.White
        Me.txtPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostalCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPostalCode.Enabled = False
        Me.txtPostalCode.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPostalCode.Location = New System.Drawing.Point(525, 99)
        Me.txtPostalCode.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtPostalCode.Multiline = True
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.ShortcutsEnabled = False
        Me.txtPostalCode.Size = New System.Drawing.Size(186, 20)
        Me.txtPostalCode.TabIndex = 40
        Me.txtPostalCode.Tag = ""
        '
        'txtMobileTelephone
        '
        Me.txtMobileTelephone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMobileTelephone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMobileTelephone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMobileTelephone.Enabled = False
        Me.txtMobileTelephone.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtMobileTelephone.Location = New System.Drawing.Point(525, 68)
        Me.txtMobileTelephone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtMobileTelephone.MaxLength = 20
        Me.txtMobileTelephone.Multiline = True
        Me.txtMobileTelephone.Name = "txtMobileTelephone"
        Me.txtMobileTelephone.ShortcutsEnabled = False
        Me.txtMobileTelephone.Size = New System.Drawing.Size(186, 20)
        Me.txtMobileTelephone.TabIndex = 45
        Me.txtMobileTelephone.Tag = ""
        '
        'txtLinkPhone
        '
        Me.txtLinkPhone.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLinkPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLinkPhone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLinkPhone.Enabled = False
        Me.txtLinkPhone.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtLinkPhone.Location = New System.Drawing.Point(294, 68)
        Me.txtLinkPhone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtLinkPhone.MaxLength = 20
        Me.txtLinkPhone.Multiline = True
        Me.txtLinkPhone.Name = "txtLinkPhone"
        Me.txtLinkPhone.ShortcutsEnabled = False
        Me.txtLinkPhone.Size = New System.Drawing.Size(126, 20)
        Me.txtLinkPhone.TabIndex = 44
        Me.txtLinkPhone.Tag = ""
        '
        'txtLinkman
        '
        Me.txtLinkman.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLinkman.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLinkman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLinkman.Enabled = False
        Me.txtLinkman.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtLinkman.Location = New System.Drawing.Point(81, 68)
        Me.txtLinkman.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtLinkman.MaxLength = 8
        Me.txtLinkman.Multiline = True
        Me.txtLinkman.Name = "txtLinkman"
        Me.txtLinkman.Size = New System.Drawing.Size(129, 20)
        Me.txtLinkman.TabIndex = 43
        Me.txtLinkman.Tag = ""
        '
        'txtFacsimile
        '
        Me.txtFacsimile.BackColor = System.Drawing.Color.White
        Me.txtFacsimile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFacsimile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFacsimile.Enabled = False
        Me.txtFacsimile.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtFacsimile.Location = New System.Drawing.Point(525, 37)
        Me.txtFacsimile.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtFacsimile.MaxLength = 20
        Me.txtFacsimile.Multiline = True
        Me.txtFacsimile.Name = "txtFacsimile"
        Me.txtFacsimile.ShortcutsEnabled = False
        Me.txtFacsimile.Size = New System.Drawing.Size(186, 20)
        Me.txtFacsimile.TabIndex = 42
        Me.txtFacsimile.Tag = ""
        '
        'txtCompanyNature
        '
        Me.txtCompanyNature.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompanyNature.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompanyNature.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompanyNature.Enabled = False
        Me.txtCompanyNature.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCompanyNature.Location = New System.Drawing.Point(294, 37)
        Me.txtCompanyNature.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCompanyNature.Multiline = True
        Me.txtCompanyNature.Name = "txtCompanyNature"
        Me.txtCompanyNature.ReadOnly = True
        Me.txtCompanyNature.Size = New System.Drawing.Size(126, 20)
        Me.txtCompanyNature.TabIndex = 41
        Me.txtCompanyNature.Tag = "companyNature"
        '
        'txtRanking
        '
        Me.txtRanking.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRanking.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRanking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRanking.Enabled = False
        Me.txtRanking.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtRanking.Location = New System.Drawing.Point(81, 37)
        Me.txtRanking.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtRanking.Multiline = True
        Me.txtRanking.Name = "txtRanking"
        Me.txtRanking.ReadOnly = True
        Me.txtRanking.Size = New System.Drawing.Size(129, 20)
        Me.txtRanking.TabIndex = 40
        Me.txtRanking.Tag = ""
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompanyAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompanyAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompanyAddress.Enabled = False
        Me.txtCompanyAddress.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCompanyAddress.Location = New System.Drawing.Point(525, 6)
        Me.txtCompanyAddress.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCompanyAddress.Multiline = True
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.ReadOnly = True
        Me.txtCompanyAddress.Size = New System.Drawing.Size(186, 20)
        Me.txtCompanyAddress.TabIndex = 39
        Me.txtCompanyAddress.Tag = "province"
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(214, 63)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 30)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "联系电话"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(1, 63)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 30)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "联系人"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(214, 32)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 30)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "单位性质"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1, 32)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 30)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "排名"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(424, 1)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 30)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "所在地"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 5)
        Me.Panel3.Controls.Add(Me.txtEmail)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(78, 125)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel3.Size = New System.Drawing.Size(636, 30)
        Me.Panel3.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEmail.Enabled = False
        Me.txtEmail.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(3, 5)
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(630, 20)
        Me.txtEmail.TabIndex = 40
        Me.txtEmail.Tag = ""
        '
        'Panel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.txtPostalAddress)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(78, 94)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel1.Size = New System.Drawing.Size(345, 30)
        Me.Panel1.TabIndex = 0
        '
        'txtPostalAddress
        '
        Me.txtPostalAddress.BackColor = System.Drawing.Color.White
        Me.txtPostalAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPostalAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPostalAddress.Enabled = False
        Me.txtPostalAddress.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPostalAddress.Location = New System.Drawing.Point(3, 5)
        Me.txtPostalAddress.MaxLength = 100
        Me.txtPostalAddress.Multiline = True
        Me.txtPostalAddress.Name = "txtPostalAddress"
        Me.txtPostalAddress.Size = New System.Drawing.Size(339, 20)
        Me.txtPostalAddress.TabIndex = 40
        Me.txtPostalAddress.Tag = ""
        '
        'SplitContainer2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SplitContainer2, 6)
        Me.SplitContainer2.Location = New System.Drawing.Point(1, 156)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblCompanyNatureCode)
        Me.SplitContainer2.Panel1.Controls.Add(Me.lblCompanyAddressCode)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label5)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label13)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtContribute)
        Me.SplitContainer2.Size = New System.Drawing.Size(713, 166)
        Me.SplitContainer2.SplitterDistance = 26
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 3
        '
        'lblCompanyNatureCode
        '
        Me.lblCompanyNatureCode.Location = New System.Drawing.Point(333, 5)
        Me.lblCompanyNatureCode.Name = "lblCompanyNatureCode"
        Me.lblCompanyNatureCode.Size = New System.Drawing.Size(47, 16)
        Me.lblCompanyNatureCode.TabIndex = 71
        Me.lblCompanyNatureCode.Visible = False
        '
        'lblCompanyAddressCode
        '
        Me.lblCompanyAddressCode.Location = New System.Drawing.Point(404, 4)
        Me.lblCompanyAddressCode.Name = "lblCompanyAddressCode"
        Me.lblCompanyAddressCode.Size = New System.Drawing.Size(47, 16)
        Me.lblCompanyAddressCode.TabIndex = 70
        Me.lblCompanyAddressCode.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(229, 21)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "对本项目的贡献：（限600字）"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(1, 76)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(272, 16)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "对本项目主要学术贡献：（限300字）"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtContribute
        '
        Me.txtContribute.BackColor = System.Drawing.Color.White
        Me.txtContribute.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContribute.Enabled = False
        Me.txtContribute.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtContribute.Location = New System.Drawing.Point(0, 0)
        Me.txtContribute.Margin = New System.Windows.Forms.Padding(0)
        Me.txtContribute.MaxLength = 600
        Me.txtContribute.Multiline = True
        Me.txtContribute.Name = "txtContribute"
        Me.txtContribute.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContribute.Size = New System.Drawing.Size(713, 139)
        Me.txtContribute.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 30)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "单位名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(1, 94)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 30)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "通讯地址"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(1, 125)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 30)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "电子信箱"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(424, 94)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 30)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "邮政编码"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(424, 63)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 30)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "移动电话"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(424, 32)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 30)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "传真"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.txtCompany)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(78, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel2.Size = New System.Drawing.Size(345, 30)
        Me.Panel2.TabIndex = 31
        '
        'txtCompany
        '
        Me.txtCompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCompany.Enabled = False
        Me.txtCompany.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCompany.Location = New System.Drawing.Point(3, 5)
        Me.txtCompany.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCompany.MaxLength = 100
        Me.txtCompany.Multiline = True
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(339, 20)
        Me.txtCompany.TabIndex = 40
        Me.txtCompany.Tag = ""
        '
        'UcCommonCompleteUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TheCompletionOfTheHumanSplitContainer)
        Me.Name = "UcCommonCompleteUnit"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.TheCompletionOfTheHumanSplitContainer.Panel1.ResumeLayout(False)
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.ResumeLayout(False)
        Me.TheCompletionOfTheHumanSplitContainer.Panel2.PerformLayout()
        Me.TheCompletionOfTheHumanSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TheCompletionOfTheHumanSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents txtMobileTelephone As System.Windows.Forms.TextBox
    Friend WithEvents txtLinkPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtLinkman As System.Windows.Forms.TextBox
    Friend WithEvents txtFacsimile As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyNature As System.Windows.Forms.TextBox
    Friend WithEvents txtRanking As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanyAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtContribute As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtPostalAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblCompanyNatureCode As System.Windows.Forms.Label
    Friend WithEvents lblCompanyAddressCode As System.Windows.Forms.Label
    Friend WithEvents 排名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 单位名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 所在地 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 单位性质 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 传真 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 联系人 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 联系电话 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 移动电话 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 通讯地址 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 邮政编码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 电子信箱 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 贡献 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 所在地代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 单位性质代码 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

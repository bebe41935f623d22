<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcProposerInfo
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.序号 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.姓名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年龄 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性别 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.职务职称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.工作单位 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.手机号码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性别代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.职务职称代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.workUnitBox = New System.Windows.Forms.Panel()
        Me.txtWorkUnitCopy = New PeltaFen.TextBoxEx()
        Me.workUnitAdd = New System.Windows.Forms.Button()
        Me.workUnitExit = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtMobileNo = New PeltaFen.TextBoxEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.workUnitEdit = New System.Windows.Forms.Button()
        Me.lblRecUnit = New System.Windows.Forms.Label()
        Me.txtRecUnit = New PeltaFen.TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblPosition = New System.Windows.Forms.Label()
        Me.txtPosition = New PeltaFen.TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.txtSex = New PeltaFen.TextBoxEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtAge = New PeltaFen.TextBoxEx()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtName = New PeltaFen.TextBoxEx()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.workUnitBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProofOfIntellectualPropertyRightsSplitContainer
        '
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Name = "ProofOfIntellectualPropertyRightsSplitContainer"
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'ProofOfIntellectualPropertyRightsSplitContainer.Panel1
        '
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.AutoScroll = True
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.Controls.Add(Me.DataGridView1)
        '
        'ProofOfIntellectualPropertyRightsSplitContainer.Panel2
        '
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.AutoScroll = True
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.workUnitBox)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.Label7)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Size = New System.Drawing.Size(780, 526)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SplitterDistance = 128
        Me.ProofOfIntellectualPropertyRightsSplitContainer.TabIndex = 9
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.姓名, Me.年龄, Me.性别, Me.职务职称, Me.工作单位, Me.手机号码, Me.性别代码, Me.职务职称代码})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(780, 128)
        Me.DataGridView1.TabIndex = 1
        '
        '序号
        '
        Me.序号.Frozen = True
        Me.序号.HeaderText = "序号"
        Me.序号.Name = "序号"
        Me.序号.ReadOnly = True
        Me.序号.Width = 54
        '
        '姓名
        '
        Me.姓名.HeaderText = "姓名"
        Me.姓名.Name = "姓名"
        Me.姓名.ReadOnly = True
        Me.姓名.Width = 250
        '
        '年龄
        '
        Me.年龄.HeaderText = "年龄"
        Me.年龄.Name = "年龄"
        Me.年龄.ReadOnly = True
        Me.年龄.Width = 180
        '
        '性别
        '
        Me.性别.HeaderText = "性别"
        Me.性别.Name = "性别"
        Me.性别.ReadOnly = True
        Me.性别.Width = 150
        '
        '职务职称
        '
        Me.职务职称.HeaderText = "职务、职称"
        Me.职务职称.Name = "职务职称"
        Me.职务职称.ReadOnly = True
        Me.职务职称.Width = 102
        '
        '工作单位
        '
        Me.工作单位.HeaderText = "工作单位"
        Me.工作单位.Name = "工作单位"
        Me.工作单位.ReadOnly = True
        '
        '手机号码
        '
        Me.手机号码.HeaderText = "手机号码"
        Me.手机号码.Name = "手机号码"
        Me.手机号码.ReadOnly = True
        '
        '性别代码
        '
        Me.性别代码.HeaderText = "性别代码"
        Me.性别代码.Name = "性别代码"
        Me.性别代码.ReadOnly = True
        Me.性别代码.Visible = False
        '
        '职务职称代码
        '
        Me.职务职称代码.HeaderText = "职务职称代码"
        Me.职务职称代码.Name = "职务职称代码"
        Me.职务职称代码.ReadOnly = True
        Me.职务职称代码.Visible = False
        Me.职务职称代码.Width = 200
        '
        'workUnitBox
        '
        Me.workUnitBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.workUnitBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.workUnitBox.Controls.Add(Me.txtWorkUnitCopy)
        Me.workUnitBox.Controls.Add(Me.workUnitAdd)
        Me.workUnitBox.Controls.Add(Me.workUnitExit)
        Me.workUnitBox.Location = New System.Drawing.Point(208, 170)
        Me.workUnitBox.Name = "workUnitBox"
        Me.workUnitBox.Size = New System.Drawing.Size(355, 56)
        Me.workUnitBox.TabIndex = 6
        Me.workUnitBox.Visible = False
        '
        'txtWorkUnitCopy
        '
        Me.txtWorkUnitCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWorkUnitCopy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWorkUnitCopy.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWorkUnitCopy.Location = New System.Drawing.Point(11, 14)
        Me.txtWorkUnitCopy.MaxByteLength = CType(30, UInt32)
        Me.txtWorkUnitCopy.Multiline = True
        Me.txtWorkUnitCopy.Name = "txtWorkUnitCopy"
        Me.txtWorkUnitCopy.ShortcutsEnabled = False
        Me.txtWorkUnitCopy.Size = New System.Drawing.Size(192, 24)
        Me.txtWorkUnitCopy.TabIndex = 2
        '
        'workUnitAdd
        '
        Me.workUnitAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.workUnitAdd.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.workUnitAdd.FlatAppearance.BorderSize = 0
        Me.workUnitAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.workUnitAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.workUnitAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.workUnitAdd.ForeColor = System.Drawing.Color.Black
        Me.workUnitAdd.Image = My.Resources.Resources._15_01_
        Me.workUnitAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.workUnitAdd.Location = New System.Drawing.Point(208, 11)
        Me.workUnitAdd.Name = "workUnitAdd"
        Me.workUnitAdd.Size = New System.Drawing.Size(59, 30)
        Me.workUnitAdd.TabIndex = 1
        Me.workUnitAdd.Text = "   添加"
        Me.workUnitAdd.UseVisualStyleBackColor = True
        '
        'workUnitExit
        '
        Me.workUnitExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.workUnitExit.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.workUnitExit.FlatAppearance.BorderSize = 0
        Me.workUnitExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.workUnitExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.workUnitExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.workUnitExit.ForeColor = System.Drawing.Color.Black
        Me.workUnitExit.Image = My.Resources.Resources._exit
        Me.workUnitExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.workUnitExit.Location = New System.Drawing.Point(289, 11)
        Me.workUnitExit.Name = "workUnitExit"
        Me.workUnitExit.Size = New System.Drawing.Size(61, 30)
        Me.workUnitExit.TabIndex = 0
        Me.workUnitExit.TabStop = False
        Me.workUnitExit.Text = "   退出"
        Me.workUnitExit.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(43, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "提名人情况  (不多于3人)"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 163.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel6, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(41, 44)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(697, 247)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtMobileNo)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(165, 206)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel6.Size = New System.Drawing.Size(531, 40)
        Me.Panel6.TabIndex = 5
        '
        'txtMobileNo
        '
        Me.txtMobileNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtMobileNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMobileNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMobileNo.Enabled = False
        Me.txtMobileNo.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtMobileNo.ForeColor = System.Drawing.Color.Black
        Me.txtMobileNo.Location = New System.Drawing.Point(3, 9)
        Me.txtMobileNo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtMobileNo.MaxByteLength = CType(11, UInt32)
        Me.txtMobileNo.Multiline = True
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.Size = New System.Drawing.Size(525, 22)
        Me.txtMobileNo.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.workUnitEdit)
        Me.Panel5.Controls.Add(Me.lblRecUnit)
        Me.Panel5.Controls.Add(Me.txtRecUnit)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(165, 165)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel5.Size = New System.Drawing.Size(531, 40)
        Me.Panel5.TabIndex = 4
        '
        'workUnitEdit
        '
        Me.workUnitEdit.BackColor = System.Drawing.Color.Transparent
        Me.workUnitEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.workUnitEdit.FlatAppearance.BorderSize = 0
        Me.workUnitEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.workUnitEdit.ForeColor = System.Drawing.Color.Black
        Me.workUnitEdit.Image = My.Resources.Resources._16x16_edit
        Me.workUnitEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.workUnitEdit.Location = New System.Drawing.Point(456, 4)
        Me.workUnitEdit.Name = "workUnitEdit"
        Me.workUnitEdit.Size = New System.Drawing.Size(69, 30)
        Me.workUnitEdit.TabIndex = 3
        Me.workUnitEdit.TabStop = False
        Me.workUnitEdit.Text = "  其他"
        Me.workUnitEdit.UseVisualStyleBackColor = False
        '
        'lblRecUnit
        '
        Me.lblRecUnit.Location = New System.Drawing.Point(290, 9)
        Me.lblRecUnit.Name = "lblRecUnit"
        Me.lblRecUnit.Size = New System.Drawing.Size(52, 22)
        Me.lblRecUnit.TabIndex = 2
        Me.lblRecUnit.Visible = False
        '
        'txtRecUnit
        '
        Me.txtRecUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecUnit.Enabled = False
        Me.txtRecUnit.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtRecUnit.ForeColor = System.Drawing.Color.Black
        Me.txtRecUnit.Location = New System.Drawing.Point(3, 9)
        Me.txtRecUnit.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRecUnit.MaxByteLength = CType(50, UInt32)
        Me.txtRecUnit.Multiline = True
        Me.txtRecUnit.Name = "txtRecUnit"
        Me.txtRecUnit.Size = New System.Drawing.Size(446, 22)
        Me.txtRecUnit.TabIndex = 1
        Me.txtRecUnit.Tag = "recUnit"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblPosition)
        Me.Panel4.Controls.Add(Me.txtPosition)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(165, 124)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel4.Size = New System.Drawing.Size(531, 40)
        Me.Panel4.TabIndex = 3
        '
        'lblPosition
        '
        Me.lblPosition.Location = New System.Drawing.Point(487, 9)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.Size = New System.Drawing.Size(38, 22)
        Me.lblPosition.TabIndex = 3
        Me.lblPosition.Visible = False
        '
        'txtPosition
        '
        Me.txtPosition.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPosition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPosition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPosition.Enabled = False
        Me.txtPosition.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtPosition.ForeColor = System.Drawing.Color.Black
        Me.txtPosition.Location = New System.Drawing.Point(3, 9)
        Me.txtPosition.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPosition.MaxByteLength = CType(0, UInt32)
        Me.txtPosition.Multiline = True
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.ReadOnly = True
        Me.txtPosition.Size = New System.Drawing.Size(525, 22)
        Me.txtPosition.TabIndex = 1
        Me.txtPosition.Tag = "technicalTitle"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblSex)
        Me.Panel3.Controls.Add(Me.txtSex)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(165, 83)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel3.Size = New System.Drawing.Size(531, 40)
        Me.Panel3.TabIndex = 2
        '
        'lblSex
        '
        Me.lblSex.Location = New System.Drawing.Point(487, 9)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(38, 22)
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
        Me.txtSex.Location = New System.Drawing.Point(3, 9)
        Me.txtSex.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSex.MaxByteLength = CType(0, UInt32)
        Me.txtSex.Multiline = True
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(525, 22)
        Me.txtSex.TabIndex = 1
        Me.txtSex.Tag = "sex"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtAge)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(165, 42)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel2.Size = New System.Drawing.Size(531, 40)
        Me.Panel2.TabIndex = 1
        '
        'txtAge
        '
        Me.txtAge.BackColor = System.Drawing.SystemColors.Window
        Me.txtAge.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAge.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAge.Enabled = False
        Me.txtAge.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAge.ForeColor = System.Drawing.Color.Black
        Me.txtAge.Location = New System.Drawing.Point(3, 9)
        Me.txtAge.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAge.MaxByteLength = CType(6, UInt32)
        Me.txtAge.Multiline = True
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(525, 22)
        Me.txtAge.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(1, 206)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 40)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "手机号码"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1, 1)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 40)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "姓    名"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 42)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 40)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "年    龄"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(1, 83)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 40)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "性    别"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1, 124)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 40)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "职务、职称"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 165)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 40)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "工作单位"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(165, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel1.Size = New System.Drawing.Size(531, 40)
        Me.Panel1.TabIndex = 0
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(3, 9)
        Me.txtName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtName.MaxByteLength = CType(30, UInt32)
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(525, 22)
        Me.txtName.TabIndex = 1
        '
        'UcProposerInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProofOfIntellectualPropertyRightsSplitContainer)
        Me.Name = "UcProposerInfo"
        Me.Size = New System.Drawing.Size(780, 526)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.PerformLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.workUnitBox.ResumeLayout(False)
        Me.workUnitBox.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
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
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProofOfIntellectualPropertyRightsSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtMobileNo As PeltaFen.TextBoxEx
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtRecUnit As PeltaFen.TextBoxEx
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtPosition As PeltaFen.TextBoxEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtSex As PeltaFen.TextBoxEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtAge As PeltaFen.TextBoxEx
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtName As PeltaFen.TextBoxEx
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents lblPosition As System.Windows.Forms.Label
    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 姓名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年龄 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 性别 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 职务职称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 工作单位 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 手机号码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 性别代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 职务职称代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents workUnitEdit As System.Windows.Forms.Button
    Friend WithEvents lblRecUnit As System.Windows.Forms.Label
    Friend WithEvents workUnitBox As System.Windows.Forms.Panel
    Friend WithEvents txtWorkUnitCopy As PeltaFen.TextBoxEx
    Friend WithEvents workUnitAdd As System.Windows.Forms.Button
    Friend WithEvents workUnitExit As System.Windows.Forms.Button

End Class

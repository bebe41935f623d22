<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcAward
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
        Me.获奖项目名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.获奖时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.奖项名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等级 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.授奖部门 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.其中排序 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtRanking = New PeltaFen.TextBoxEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtDepartment = New PeltaFen.TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtAwardLevel = New PeltaFen.TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtAwardName = New PeltaFen.TextBoxEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtAwardTime = New PeltaFen.TextBoxEx()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtAwardProject = New PeltaFen.TextBoxEx()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.Label7)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Size = New System.Drawing.Size(770, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SplitterDistance = 110
        Me.ProofOfIntellectualPropertyRightsSplitContainer.TabIndex = 8
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.获奖项目名称, Me.获奖时间, Me.奖项名称, Me.等级, Me.授奖部门, Me.其中排序})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(770, 110)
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
        '获奖项目名称
        '
        Me.获奖项目名称.HeaderText = "获奖项目名称"
        Me.获奖项目名称.Name = "获奖项目名称"
        Me.获奖项目名称.ReadOnly = True
        Me.获奖项目名称.Width = 250
        '
        '获奖时间
        '
        Me.获奖时间.HeaderText = "获奖时间"
        Me.获奖时间.Name = "获奖时间"
        Me.获奖时间.ReadOnly = True
        Me.获奖时间.Width = 180
        '
        '奖项名称
        '
        Me.奖项名称.HeaderText = "奖项名称"
        Me.奖项名称.Name = "奖项名称"
        Me.奖项名称.ReadOnly = True
        Me.奖项名称.Width = 150
        '
        '等级
        '
        Me.等级.HeaderText = "等级"
        Me.等级.Name = "等级"
        Me.等级.ReadOnly = True
        Me.等级.Width = 102
        '
        '授奖部门
        '
        Me.授奖部门.HeaderText = "授奖部门"
        Me.授奖部门.Name = "授奖部门"
        Me.授奖部门.ReadOnly = True
        '
        '其中排序
        '
        Me.其中排序.HeaderText = "其中排序"
        Me.其中排序.Name = "其中排序"
        Me.其中排序.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(43, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(269, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "被提名人近五年主要科研获奖情况（不超过10条）"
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(690, 247)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.txtRanking)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(165, 206)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel6.Size = New System.Drawing.Size(524, 40)
        Me.Panel6.TabIndex = 5
        '
        'txtRanking
        '
        Me.txtRanking.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRanking.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRanking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRanking.Enabled = False
        Me.txtRanking.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtRanking.ForeColor = System.Drawing.Color.Black
        Me.txtRanking.Location = New System.Drawing.Point(3, 9)
        Me.txtRanking.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRanking.MaxByteLength = CType(10UI, UInteger)
        Me.txtRanking.Multiline = True
        Me.txtRanking.Name = "txtRanking"
        Me.txtRanking.Size = New System.Drawing.Size(518, 22)
        Me.txtRanking.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtDepartment)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(165, 165)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel5.Size = New System.Drawing.Size(524, 40)
        Me.Panel5.TabIndex = 4
        '
        'txtDepartment
        '
        Me.txtDepartment.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDepartment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDepartment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDepartment.Enabled = False
        Me.txtDepartment.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtDepartment.ForeColor = System.Drawing.Color.Black
        Me.txtDepartment.Location = New System.Drawing.Point(3, 9)
        Me.txtDepartment.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDepartment.MaxByteLength = CType(40UI, UInteger)
        Me.txtDepartment.Multiline = True
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Size = New System.Drawing.Size(518, 22)
        Me.txtDepartment.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtAwardLevel)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(165, 124)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel4.Size = New System.Drawing.Size(524, 40)
        Me.Panel4.TabIndex = 3
        '
        'txtAwardLevel
        '
        Me.txtAwardLevel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardLevel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardLevel.Enabled = False
        Me.txtAwardLevel.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardLevel.ForeColor = System.Drawing.Color.Black
        Me.txtAwardLevel.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardLevel.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAwardLevel.MaxByteLength = CType(20UI, UInteger)
        Me.txtAwardLevel.Multiline = True
        Me.txtAwardLevel.Name = "txtAwardLevel"
        Me.txtAwardLevel.Size = New System.Drawing.Size(518, 22)
        Me.txtAwardLevel.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtAwardName)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(165, 83)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel3.Size = New System.Drawing.Size(524, 40)
        Me.Panel3.TabIndex = 2
        '
        'txtAwardName
        '
        Me.txtAwardName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardName.Enabled = False
        Me.txtAwardName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardName.ForeColor = System.Drawing.Color.Black
        Me.txtAwardName.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAwardName.MaxByteLength = CType(100UI, UInteger)
        Me.txtAwardName.Multiline = True
        Me.txtAwardName.Name = "txtAwardName"
        Me.txtAwardName.Size = New System.Drawing.Size(518, 22)
        Me.txtAwardName.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtAwardTime)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(165, 42)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel2.Size = New System.Drawing.Size(524, 40)
        Me.Panel2.TabIndex = 1
        '
        'txtAwardTime
        '
        Me.txtAwardTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardTime.Enabled = False
        Me.txtAwardTime.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardTime.ForeColor = System.Drawing.Color.Black
        Me.txtAwardTime.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardTime.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAwardTime.MaxByteLength = CType(10UI, UInteger)
        Me.txtAwardTime.Multiline = True
        Me.txtAwardTime.Name = "txtAwardTime"
        Me.txtAwardTime.Size = New System.Drawing.Size(518, 22)
        Me.txtAwardTime.TabIndex = 1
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
        Me.Label5.Text = "其中排序"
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
        Me.Label8.Text = "获奖项目名称"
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
        Me.Label1.Text = "获奖时间"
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
        Me.Label2.Text = "奖项名称"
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
        Me.Label3.Text = "等  级"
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
        Me.Label4.Text = "授奖部门"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtAwardProject)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(165, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel1.Size = New System.Drawing.Size(524, 40)
        Me.Panel1.TabIndex = 0
        '
        'txtAwardProject
        '
        Me.txtAwardProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardProject.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardProject.Enabled = False
        Me.txtAwardProject.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardProject.ForeColor = System.Drawing.Color.Black
        Me.txtAwardProject.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardProject.Margin = New System.Windows.Forms.Padding(0)
        Me.txtAwardProject.MaxByteLength = CType(200UI, UInteger)
        Me.txtAwardProject.Multiline = True
        Me.txtAwardProject.Name = "txtAwardProject"
        Me.txtAwardProject.Size = New System.Drawing.Size(518, 22)
        Me.txtAwardProject.TabIndex = 1
        '
        'UcAward
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProofOfIntellectualPropertyRightsSplitContainer)
        Me.Name = "UcAward"
        Me.Size = New System.Drawing.Size(770, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.PerformLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 获奖项目名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 获奖时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 奖项名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等级 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 授奖部门 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 其中排序 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtRanking As PeltaFen.TextBoxEx
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtDepartment As PeltaFen.TextBoxEx
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardLevel As PeltaFen.TextBoxEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardName As PeltaFen.TextBoxEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardTime As PeltaFen.TextBoxEx
    Friend WithEvents txtAwardProject As PeltaFen.TextBoxEx

End Class

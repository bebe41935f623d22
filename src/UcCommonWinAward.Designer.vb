<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcCommonWinAward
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
        Me.ScienceAndTechnologyAwardSplitContainer = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.序号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.获奖名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.获奖时间 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.奖励等级 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.奖项名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.授奖部门 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtAward = New System.Windows.Forms.TextBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.txtLevel = New System.Windows.Forms.TextBox
        Me.txtDepartment = New System.Windows.Forms.TextBox
        Me.ScienceAndTechnologyAwardSplitContainer.Panel1.SuspendLayout()
        Me.ScienceAndTechnologyAwardSplitContainer.Panel2.SuspendLayout()
        Me.ScienceAndTechnologyAwardSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScienceAndTechnologyAwardSplitContainer
        '
        Me.ScienceAndTechnologyAwardSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScienceAndTechnologyAwardSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.ScienceAndTechnologyAwardSplitContainer.Name = "ScienceAndTechnologyAwardSplitContainer"
        Me.ScienceAndTechnologyAwardSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'ScienceAndTechnologyAwardSplitContainer.Panel1
        '
        Me.ScienceAndTechnologyAwardSplitContainer.Panel1.AutoScroll = True
        Me.ScienceAndTechnologyAwardSplitContainer.Panel1.Controls.Add(Me.DataGridView1)
        '
        'ScienceAndTechnologyAwardSplitContainer.Panel2
        '
        Me.ScienceAndTechnologyAwardSplitContainer.Panel2.AutoScroll = True
        Me.ScienceAndTechnologyAwardSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.ScienceAndTechnologyAwardSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.ScienceAndTechnologyAwardSplitContainer.SplitterDistance = 110
        Me.ScienceAndTechnologyAwardSplitContainer.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.获奖名称, Me.获奖时间, Me.奖励等级, Me.奖项名称, Me.授奖部门})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(780, 110)
        Me.DataGridView1.TabIndex = 1
        '
        '序号
        '
        Me.序号.HeaderText = "序号"
        Me.序号.Name = "序号"
        Me.序号.ReadOnly = True
        Me.序号.Width = 54
        '
        '获奖名称
        '
        Me.获奖名称.HeaderText = "获奖名称"
        Me.获奖名称.Name = "获奖名称"
        Me.获奖名称.ReadOnly = True
        Me.获奖名称.Width = 180
        '
        '获奖时间
        '
        Me.获奖时间.HeaderText = "获奖时间"
        Me.获奖时间.Name = "获奖时间"
        Me.获奖时间.ReadOnly = True
        '
        '奖励等级
        '
        Me.奖励等级.HeaderText = "奖项名称"
        Me.奖励等级.Name = "奖励等级"
        Me.奖励等级.ReadOnly = True
        Me.奖励等级.Width = 180
        '
        '奖项名称
        '
        Me.奖项名称.HeaderText = "奖励等级"
        Me.奖项名称.Name = "奖项名称"
        Me.奖项名称.ReadOnly = True
        Me.奖项名称.Width = 103
        '
        '授奖部门
        '
        Me.授奖部门.HeaderText = "授奖部门"
        Me.授奖部门.Name = "授奖部门"
        Me.授奖部门.ReadOnly = True
        Me.授奖部门.Width = 120
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtName, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtAward, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTime, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtLevel, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDepartment, 1, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(61, 28)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(650, 158)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 30)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "奖励等级"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 30)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "获奖名称"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 30)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "奖项名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 30)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "获奖时间"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 32)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "授奖部门"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(199, 6)
        Me.txtName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtName.MaxLength = 100
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(447, 20)
        Me.txtName.TabIndex = 46
        '
        'txtAward
        '
        Me.txtAward.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAward.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAward.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAward.Enabled = False
        Me.txtAward.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtAward.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAward.Location = New System.Drawing.Point(199, 68)
        Me.txtAward.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtAward.MaxLength = 40
        Me.txtAward.Multiline = True
        Me.txtAward.Name = "txtAward"
        Me.txtAward.Size = New System.Drawing.Size(447, 20)
        Me.txtAward.TabIndex = 48
        '
        'txtTime
        '
        Me.txtTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTime.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTime.Enabled = False
        Me.txtTime.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTime.Location = New System.Drawing.Point(199, 37)
        Me.txtTime.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtTime.MaxLength = 10
        Me.txtTime.Multiline = True
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ShortcutsEnabled = False
        Me.txtTime.Size = New System.Drawing.Size(447, 20)
        Me.txtTime.TabIndex = 49
        '
        'txtLevel
        '
        Me.txtLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLevel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLevel.Enabled = False
        Me.txtLevel.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtLevel.Location = New System.Drawing.Point(199, 99)
        Me.txtLevel.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtLevel.MaxLength = 10
        Me.txtLevel.Multiline = True
        Me.txtLevel.Name = "txtLevel"
        Me.txtLevel.Size = New System.Drawing.Size(447, 20)
        Me.txtLevel.TabIndex = 50
        '
        'txtDepartment
        '
        Me.txtDepartment.BackColor = System.Drawing.SystemColors.Window
        Me.txtDepartment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDepartment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDepartment.Enabled = False
        Me.txtDepartment.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtDepartment.Location = New System.Drawing.Point(199, 130)
        Me.txtDepartment.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtDepartment.MaxLength = 40
        Me.txtDepartment.Multiline = True
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.Size = New System.Drawing.Size(447, 22)
        Me.txtDepartment.TabIndex = 51
        '
        'UcCommonWinAward
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ScienceAndTechnologyAwardSplitContainer)
        Me.Name = "UcCommonWinAward"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.ScienceAndTechnologyAwardSplitContainer.Panel1.ResumeLayout(False)
        Me.ScienceAndTechnologyAwardSplitContainer.Panel2.ResumeLayout(False)
        Me.ScienceAndTechnologyAwardSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ScienceAndTechnologyAwardSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtAward As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents txtLevel As System.Windows.Forms.TextBox
    Friend WithEvents txtDepartment As System.Windows.Forms.TextBox
    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 获奖名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 获奖时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 奖励等级 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 奖项名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 授奖部门 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

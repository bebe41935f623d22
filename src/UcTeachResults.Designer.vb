<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcTeachResults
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
        Me.获奖教学成果名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.获奖时间 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等级 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.奖项名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.授奖部门 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtTeachResultName = New TextBoxEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtAwardDate = New TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtAwardLevel = New TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtAwardName = New TextBoxEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtAwardUnit = New TextBoxEx()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SplitterDistance = 122
        Me.ProofOfIntellectualPropertyRightsSplitContainer.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.获奖教学成果名称, Me.获奖时间, Me.等级, Me.奖项名称, Me.授奖部门})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(780, 122)
        Me.DataGridView1.TabIndex = 1
        '
        '序号
        '
        Me.序号.HeaderText = "序号"
        Me.序号.Name = "序号"
        Me.序号.ReadOnly = True
        Me.序号.Width = 60
        '
        '获奖教学成果名称
        '
        Me.获奖教学成果名称.HeaderText = "获奖教学成果名称"
        Me.获奖教学成果名称.Name = "获奖教学成果名称"
        Me.获奖教学成果名称.ReadOnly = True
        Me.获奖教学成果名称.Width = 200
        '
        '获奖时间
        '
        Me.获奖时间.HeaderText = "获奖时间"
        Me.获奖时间.Name = "获奖时间"
        Me.获奖时间.ReadOnly = True
        '
        '等级
        '
        Me.等级.HeaderText = "等级"
        Me.等级.Name = "等级"
        Me.等级.ReadOnly = True
        Me.等级.Width = 200
        '
        '奖项名称
        '
        Me.奖项名称.HeaderText = "奖项名称"
        Me.奖项名称.Name = "奖项名称"
        Me.奖项名称.ReadOnly = True
        '
        '授奖部门
        '
        Me.授奖部门.HeaderText = "授奖部门(单位)"
        Me.授奖部门.Name = "授奖部门"
        Me.授奖部门.ReadOnly = True
        Me.授奖部门.Width = 200
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(39, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(167, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "教学成果获奖情况（5项以内）"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.87302!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 74.12698!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 1, 4)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(70, 57)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(631, 206)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "获奖教学成果名称"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(4, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 40)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "获奖时间"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(4, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 40)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "等级"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(4, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 40)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "奖项名称"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(4, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 40)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "授奖部门(单位)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtTeachResultName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(164, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel1.Size = New System.Drawing.Size(466, 40)
        Me.Panel1.TabIndex = 0
        '
        'txtTeachResultName
        '
        Me.txtTeachResultName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTeachResultName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTeachResultName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTeachResultName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtTeachResultName.Location = New System.Drawing.Point(3, 9)
        Me.txtTeachResultName.MaxByteLength = CType(100, UInt32)
        Me.txtTeachResultName.Multiline = True
        Me.txtTeachResultName.Name = "txtTeachResultName"
        Me.txtTeachResultName.Size = New System.Drawing.Size(460, 22)
        Me.txtTeachResultName.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtAwardDate)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(164, 42)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel2.Size = New System.Drawing.Size(466, 40)
        Me.Panel2.TabIndex = 1
        '
        'txtAwardDate
        '
        Me.txtAwardDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtAwardDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardDate.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardDate.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardDate.MaxByteLength = CType(10, UInt32)
        Me.txtAwardDate.Multiline = True
        Me.txtAwardDate.Name = "txtAwardDate"
        Me.txtAwardDate.Size = New System.Drawing.Size(460, 22)
        Me.txtAwardDate.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtAwardLevel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(164, 83)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel3.Size = New System.Drawing.Size(466, 40)
        Me.Panel3.TabIndex = 2
        '
        'txtAwardLevel
        '
        Me.txtAwardLevel.BackColor = System.Drawing.SystemColors.Window
        Me.txtAwardLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardLevel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardLevel.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardLevel.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardLevel.MaxByteLength = CType(50, UInt32)
        Me.txtAwardLevel.Multiline = True
        Me.txtAwardLevel.Name = "txtAwardLevel"
        Me.txtAwardLevel.Size = New System.Drawing.Size(460, 22)
        Me.txtAwardLevel.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtAwardName)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(164, 124)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel4.Size = New System.Drawing.Size(466, 40)
        Me.Panel4.TabIndex = 3
        '
        'txtAwardName
        '
        Me.txtAwardName.BackColor = System.Drawing.SystemColors.Window
        Me.txtAwardName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardName.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardName.MaxByteLength = CType(100, UInt32)
        Me.txtAwardName.Multiline = True
        Me.txtAwardName.Name = "txtAwardName"
        Me.txtAwardName.Size = New System.Drawing.Size(460, 22)
        Me.txtAwardName.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtAwardUnit)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(164, 165)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel5.Size = New System.Drawing.Size(466, 40)
        Me.Panel5.TabIndex = 4
        '
        'txtAwardUnit
        '
        Me.txtAwardUnit.BackColor = System.Drawing.SystemColors.Window
        Me.txtAwardUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardUnit.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtAwardUnit.Location = New System.Drawing.Point(3, 9)
        Me.txtAwardUnit.MaxByteLength = CType(70, UInt32)
        Me.txtAwardUnit.Multiline = True
        Me.txtAwardUnit.Name = "txtAwardUnit"
        Me.txtAwardUnit.Size = New System.Drawing.Size(460, 22)
        Me.txtAwardUnit.TabIndex = 0
        '
        'UcTeachResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProofOfIntellectualPropertyRightsSplitContainer)
        Me.Name = "UcTeachResults"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.PerformLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProofOfIntellectualPropertyRightsSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtTeachResultName As TextBoxEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardDate As TextBoxEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardLevel As TextBoxEx
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardName As TextBoxEx
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtAwardUnit As TextBoxEx

    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 获奖教学成果名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 获奖时间 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等级 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 奖项名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 授奖部门 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

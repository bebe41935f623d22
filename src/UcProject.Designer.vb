<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcProject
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
        Me.项目名称 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.项目来源 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.经费 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.起止时间开始 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.起止时间结束 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.其中排序 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.项目来源代码 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtRanking = New PeltaFen.TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtStarted = New PeltaFen.TextBoxEx()
        Me.txtEnding = New PeltaFen.TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtBudget = New PeltaFen.TextBoxEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblProjectFrom = New System.Windows.Forms.Label()
        Me.txtProjectFrom = New PeltaFen.TextBoxEx()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtProjectName = New PeltaFen.TextBoxEx()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.Label7)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SplitterDistance = 110
        Me.ProofOfIntellectualPropertyRightsSplitContainer.TabIndex = 6
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.项目名称, Me.项目来源, Me.经费, Me.起止时间开始, Me.起止时间结束, Me.其中排序, Me.项目来源代码})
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
        Me.序号.Frozen = True
        Me.序号.HeaderText = "序号"
        Me.序号.Name = "序号"
        Me.序号.ReadOnly = True
        Me.序号.Width = 54
        '
        '项目名称
        '
        Me.项目名称.HeaderText = "项目名称"
        Me.项目名称.Name = "项目名称"
        Me.项目名称.ReadOnly = True
        Me.项目名称.Width = 180
        '
        '项目来源
        '
        Me.项目来源.HeaderText = "项目来源"
        Me.项目来源.Name = "项目来源"
        Me.项目来源.ReadOnly = True
        Me.项目来源.Width = 160
        '
        '经费
        '
        Me.经费.HeaderText = "经费"
        Me.经费.Name = "经费"
        Me.经费.ReadOnly = True
        Me.经费.Width = 150
        '
        '起止时间开始
        '
        Me.起止时间开始.HeaderText = "起止时间(开始)"
        Me.起止时间开始.Name = "起止时间开始"
        Me.起止时间开始.ReadOnly = True
        Me.起止时间开始.Width = 140
        '
        '起止时间结束
        '
        Me.起止时间结束.HeaderText = "起止时间(结束)"
        Me.起止时间结束.Name = "起止时间结束"
        Me.起止时间结束.ReadOnly = True
        Me.起止时间结束.Width = 140
        '
        '其中排序
        '
        Me.其中排序.HeaderText = "其中排序"
        Me.其中排序.Name = "其中排序"
        Me.其中排序.ReadOnly = True
        '
        '项目来源代码
        '
        Me.项目来源代码.HeaderText = "项目来源代码"
        Me.项目来源代码.Name = "项目来源代码"
        Me.项目来源代码.ReadOnly = True
        Me.项目来源代码.Visible = False
        Me.项目来源代码.Width = 200
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 365.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 2, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(77, 54)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(626, 206)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'Panel5
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Controls.Add(Me.txtRanking)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(142, 165)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel5.Size = New System.Drawing.Size(483, 40)
        Me.Panel5.TabIndex = 4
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
        Me.txtRanking.Size = New System.Drawing.Size(477, 22)
        Me.txtRanking.TabIndex = 4
        '
        'Panel4
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel4, 2)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.txtStarted)
        Me.Panel4.Controls.Add(Me.txtEnding)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(142, 124)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel4.Size = New System.Drawing.Size(483, 40)
        Me.Panel4.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(226, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "完成"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(3, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 22)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "起始"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStarted
        '
        Me.txtStarted.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStarted.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStarted.Enabled = False
        Me.txtStarted.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtStarted.ForeColor = System.Drawing.Color.Black
        Me.txtStarted.Location = New System.Drawing.Point(55, 9)
        Me.txtStarted.Margin = New System.Windows.Forms.Padding(0)
        Me.txtStarted.MaxByteLength = CType(10UI, UInteger)
        Me.txtStarted.Multiline = True
        Me.txtStarted.Name = "txtStarted"
        Me.txtStarted.Size = New System.Drawing.Size(168, 22)
        Me.txtStarted.TabIndex = 4
        '
        'txtEnding
        '
        Me.txtEnding.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEnding.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEnding.Enabled = False
        Me.txtEnding.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtEnding.ForeColor = System.Drawing.Color.Black
        Me.txtEnding.Location = New System.Drawing.Point(283, 9)
        Me.txtEnding.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEnding.MaxByteLength = CType(10UI, UInteger)
        Me.txtEnding.Multiline = True
        Me.txtEnding.Name = "txtEnding"
        Me.txtEnding.Size = New System.Drawing.Size(191, 22)
        Me.txtEnding.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtBudget)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(142, 83)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel3.Size = New System.Drawing.Size(365, 40)
        Me.Panel3.TabIndex = 2
        '
        'txtBudget
        '
        Me.txtBudget.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBudget.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBudget.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBudget.Enabled = False
        Me.txtBudget.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtBudget.ForeColor = System.Drawing.Color.Black
        Me.txtBudget.Location = New System.Drawing.Point(3, 9)
        Me.txtBudget.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBudget.MaxByteLength = CType(8UI, UInteger)
        Me.txtBudget.Multiline = True
        Me.txtBudget.Name = "txtBudget"
        Me.txtBudget.Size = New System.Drawing.Size(359, 22)
        Me.txtBudget.TabIndex = 2
        '
        'Panel2
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.lblProjectFrom)
        Me.Panel2.Controls.Add(Me.txtProjectFrom)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(142, 42)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel2.Size = New System.Drawing.Size(483, 40)
        Me.Panel2.TabIndex = 1
        '
        'lblProjectFrom
        '
        Me.lblProjectFrom.Location = New System.Drawing.Point(431, 9)
        Me.lblProjectFrom.Name = "lblProjectFrom"
        Me.lblProjectFrom.Size = New System.Drawing.Size(38, 22)
        Me.lblProjectFrom.TabIndex = 3
        Me.lblProjectFrom.Tag = ""
        Me.lblProjectFrom.Visible = False
        '
        'txtProjectFrom
        '
        Me.txtProjectFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProjectFrom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProjectFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProjectFrom.Enabled = False
        Me.txtProjectFrom.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtProjectFrom.ForeColor = System.Drawing.Color.Black
        Me.txtProjectFrom.Location = New System.Drawing.Point(3, 9)
        Me.txtProjectFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.txtProjectFrom.MaxByteLength = CType(0UI, UInteger)
        Me.txtProjectFrom.Multiline = True
        Me.txtProjectFrom.Name = "txtProjectFrom"
        Me.txtProjectFrom.ReadOnly = True
        Me.txtProjectFrom.Size = New System.Drawing.Size(477, 22)
        Me.txtProjectFrom.TabIndex = 1
        Me.txtProjectFrom.Tag = "source"
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(1, 165)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 40)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "其中排序"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(1, 1)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 40)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "项目名称"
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
        Me.Label1.Size = New System.Drawing.Size(140, 40)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "项目来源"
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
        Me.Label2.Size = New System.Drawing.Size(140, 40)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "经     费"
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
        Me.Label3.Size = New System.Drawing.Size(140, 40)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "起止时间"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.txtProjectName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(142, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel1.Size = New System.Drawing.Size(483, 40)
        Me.Panel1.TabIndex = 0
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProjectName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProjectName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProjectName.Enabled = False
        Me.txtProjectName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtProjectName.ForeColor = System.Drawing.Color.Black
        Me.txtProjectName.Location = New System.Drawing.Point(3, 9)
        Me.txtProjectName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtProjectName.MaxByteLength = CType(100UI, UInteger)
        Me.txtProjectName.Multiline = True
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.Size = New System.Drawing.Size(477, 22)
        Me.txtProjectName.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label9.Location = New System.Drawing.Point(511, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 40)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "万元"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(43, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(269, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "被提名人近五年承担的主要科研项目（10项以内）"
        '
        'UcProject
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProofOfIntellectualPropertyRightsSplitContainer)
        Me.Name = "UcProject"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.PerformLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtProjectName As PeltaFen.TextBoxEx
    Friend WithEvents txtRanking As PeltaFen.TextBoxEx
    Friend WithEvents txtEnding As PeltaFen.TextBoxEx
    Friend WithEvents txtBudget As PeltaFen.TextBoxEx
    Friend WithEvents txtProjectFrom As PeltaFen.TextBoxEx
    Friend WithEvents lblProjectFrom As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtStarted As PeltaFen.TextBoxEx
    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 项目名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 项目来源 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 经费 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 起止时间开始 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 起止时间结束 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 其中排序 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 项目来源代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcLessonsInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.序号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.课程名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.授课对象 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.总课时数 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label7 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtLessonName = New PeltaFen.TextBoxEx
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtTeachObj = New PeltaFen.TextBoxEx
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtClassHours = New PeltaFen.TextBoxEx
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer.TabIndex = 4
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.课程名称, Me.授课对象, Me.总课时数})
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
        '课程名称
        '
        Me.课程名称.HeaderText = "课程名称"
        Me.课程名称.Name = "课程名称"
        Me.课程名称.ReadOnly = True
        Me.课程名称.Width = 400
        '
        '授课对象
        '
        Me.授课对象.HeaderText = "授课对象"
        Me.授课对象.Name = "授课对象"
        Me.授课对象.ReadOnly = True
        Me.授课对象.Width = 200
        '
        '总课时数
        '
        Me.总课时数.HeaderText = "总课时数"
        Me.总课时数.Name = "总课时数"
        Me.总课时数.ReadOnly = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(39, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "授课情况（5项以内）"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.19048!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 73.80952!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 1, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(68, 66)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(631, 124)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "课程名称"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(4, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 40)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "授课对象"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(4, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 40)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "总课时数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtLessonName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(166, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel1.Size = New System.Drawing.Size(464, 40)
        Me.Panel1.TabIndex = 0
        '
        'txtLessonName
        '
        Me.txtLessonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLessonName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLessonName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLessonName.Enabled = False
        Me.txtLessonName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtLessonName.ForeColor = System.Drawing.Color.Black
        Me.txtLessonName.Location = New System.Drawing.Point(3, 9)
        Me.txtLessonName.Margin = New System.Windows.Forms.Padding(0)
        Me.txtLessonName.MaxByteLength = CType(50, UInt32)
        Me.txtLessonName.Multiline = True
        Me.txtLessonName.Name = "txtLessonName"
        Me.txtLessonName.Size = New System.Drawing.Size(458, 22)
        Me.txtLessonName.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtTeachObj)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(166, 42)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel2.Size = New System.Drawing.Size(464, 40)
        Me.Panel2.TabIndex = 1
        '
        'txtTeachObj
        '
        Me.txtTeachObj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTeachObj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTeachObj.Enabled = False
        Me.txtTeachObj.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtTeachObj.ForeColor = System.Drawing.Color.Black
        Me.txtTeachObj.Location = New System.Drawing.Point(3, 9)
        Me.txtTeachObj.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTeachObj.MaxByteLength = CType(20, UInt32)
        Me.txtTeachObj.Multiline = True
        Me.txtTeachObj.Name = "txtTeachObj"
        Me.txtTeachObj.Size = New System.Drawing.Size(458, 22)
        Me.txtTeachObj.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtClassHours)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(166, 83)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel3.Size = New System.Drawing.Size(464, 40)
        Me.Panel3.TabIndex = 2
        '
        'txtClassHours
        '
        Me.txtClassHours.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtClassHours.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtClassHours.Enabled = False
        Me.txtClassHours.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtClassHours.ForeColor = System.Drawing.Color.Black
        Me.txtClassHours.Location = New System.Drawing.Point(3, 9)
        Me.txtClassHours.Margin = New System.Windows.Forms.Padding(0)
        Me.txtClassHours.MaxByteLength = CType(20, UInt32)
        Me.txtClassHours.Multiline = True
        Me.txtClassHours.Name = "txtClassHours"
        Me.txtClassHours.Size = New System.Drawing.Size(458, 22)
        Me.txtClassHours.TabIndex = 0
        '
        'UcLessonsInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProofOfIntellectualPropertyRightsSplitContainer)
        Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "UcLessonsInfo"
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProofOfIntellectualPropertyRightsSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 课程名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 授课对象 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 总课时数 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtLessonName As TextBoxEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtTeachObj As TextBoxEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtClassHours As TextBoxEx

End Class

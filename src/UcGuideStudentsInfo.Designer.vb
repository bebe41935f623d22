<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcGuideStudentsInfo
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtPHDGraduate = New PeltaFen.TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtPHDReading = New PeltaFen.TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtMasterGraduate = New PeltaFen.TextBoxEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtMasterReading = New PeltaFen.TextBoxEx()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(14, 14)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(748, 413)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.08955!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.56716!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 71.34328!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 2, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(37, 58)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(671, 165)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(80, 81)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "指导     博士生"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(1, 83)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label2, 2)
        Me.Label2.Size = New System.Drawing.Size(80, 81)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "指导     硕士生"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(85, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 40)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "毕业人数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(85, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 40)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "在读人数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(85, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 40)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "毕业人数"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(85, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 40)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "在读人数"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtPHDGraduate)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(193, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel2.Size = New System.Drawing.Size(477, 40)
        Me.Panel2.TabIndex = 0
        '
        'txtPHDGraduate
        '
        Me.txtPHDGraduate.BackColor = System.Drawing.SystemColors.Window
        Me.txtPHDGraduate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPHDGraduate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPHDGraduate.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtPHDGraduate.ForeColor = System.Drawing.Color.Black
        Me.txtPHDGraduate.Location = New System.Drawing.Point(3, 9)
        Me.txtPHDGraduate.MaxByteLength = CType(10UI, UInteger)
        Me.txtPHDGraduate.Multiline = True
        Me.txtPHDGraduate.Name = "txtPHDGraduate"
        Me.txtPHDGraduate.Size = New System.Drawing.Size(471, 22)
        Me.txtPHDGraduate.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtPHDReading)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(193, 42)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel3.Size = New System.Drawing.Size(477, 40)
        Me.Panel3.TabIndex = 1
        '
        'txtPHDReading
        '
        Me.txtPHDReading.BackColor = System.Drawing.SystemColors.Window
        Me.txtPHDReading.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPHDReading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPHDReading.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtPHDReading.ForeColor = System.Drawing.Color.Black
        Me.txtPHDReading.Location = New System.Drawing.Point(3, 9)
        Me.txtPHDReading.MaxByteLength = CType(10UI, UInteger)
        Me.txtPHDReading.Multiline = True
        Me.txtPHDReading.Name = "txtPHDReading"
        Me.txtPHDReading.Size = New System.Drawing.Size(471, 22)
        Me.txtPHDReading.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtMasterGraduate)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(193, 83)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel4.Size = New System.Drawing.Size(477, 40)
        Me.Panel4.TabIndex = 2
        '
        'txtMasterGraduate
        '
        Me.txtMasterGraduate.BackColor = System.Drawing.SystemColors.Window
        Me.txtMasterGraduate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMasterGraduate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMasterGraduate.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtMasterGraduate.ForeColor = System.Drawing.Color.Black
        Me.txtMasterGraduate.Location = New System.Drawing.Point(3, 9)
        Me.txtMasterGraduate.MaxByteLength = CType(10UI, UInteger)
        Me.txtMasterGraduate.Multiline = True
        Me.txtMasterGraduate.Name = "txtMasterGraduate"
        Me.txtMasterGraduate.Size = New System.Drawing.Size(471, 22)
        Me.txtMasterGraduate.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtMasterReading)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(193, 124)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 9, 3, 9)
        Me.Panel5.Size = New System.Drawing.Size(477, 40)
        Me.Panel5.TabIndex = 3
        '
        'txtMasterReading
        '
        Me.txtMasterReading.BackColor = System.Drawing.SystemColors.Window
        Me.txtMasterReading.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMasterReading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMasterReading.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtMasterReading.ForeColor = System.Drawing.Color.Black
        Me.txtMasterReading.Location = New System.Drawing.Point(3, 9)
        Me.txtMasterReading.MaxByteLength = CType(10UI, UInteger)
        Me.txtMasterReading.Multiline = True
        Me.txtMasterReading.Name = "txtMasterReading"
        Me.txtMasterReading.Size = New System.Drawing.Size(471, 22)
        Me.txtMasterReading.TabIndex = 0
        '
        'UcGuideStudentsInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "UcGuideStudentsInfo"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtPHDGraduate As TextBoxEx
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtPHDReading As TextBoxEx
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtMasterGraduate As TextBoxEx
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtMasterReading As TextBoxEx

End Class

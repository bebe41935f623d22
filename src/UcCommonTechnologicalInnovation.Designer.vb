<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcCommonTechnologicalInnovation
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
        Me.TechnicalInnovationSplitContainer = New System.Windows.Forms.SplitContainer
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TechnicalInnovationSplitContainer.Panel1.SuspendLayout()
        Me.TechnicalInnovationSplitContainer.Panel2.SuspendLayout()
        Me.TechnicalInnovationSplitContainer.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TechnicalInnovationSplitContainer
        '
        Me.TechnicalInnovationSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TechnicalInnovationSplitContainer.IsSplitterFixed = True
        Me.TechnicalInnovationSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.TechnicalInnovationSplitContainer.Name = "TechnicalInnovationSplitContainer"
        Me.TechnicalInnovationSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'TechnicalInnovationSplitContainer.Panel1
        '
        Me.TechnicalInnovationSplitContainer.Panel1.Controls.Add(Me.TextBox1)
        '
        'TechnicalInnovationSplitContainer.Panel2
        '
        Me.TechnicalInnovationSplitContainer.Panel2.Controls.Add(Me.Label1)
        Me.TechnicalInnovationSplitContainer.Panel2.Controls.Add(Me.PictureBox1)
        Me.TechnicalInnovationSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.TechnicalInnovationSplitContainer.SplitterDistance = 90
        Me.TechnicalInnovationSplitContainer.SplitterWidth = 1
        Me.TechnicalInnovationSplitContainer.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox1.Location = New System.Drawing.Point(16, 13)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(729, 65)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "《主要科技创新》是推荐项目的核心内容，也是评价项目、遴选专家、处理异议的主要依据。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(318, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "进入word填写"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.进入Word
        Me.PictureBox1.Location = New System.Drawing.Point(341, 96)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(86, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'UcCommonTechnologicalInnovation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TechnicalInnovationSplitContainer)
        Me.Name = "UcCommonTechnologicalInnovation"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.TechnicalInnovationSplitContainer.Panel1.ResumeLayout(False)
        Me.TechnicalInnovationSplitContainer.Panel1.PerformLayout()
        Me.TechnicalInnovationSplitContainer.Panel2.ResumeLayout(False)
        Me.TechnicalInnovationSplitContainer.Panel2.PerformLayout()
        Me.TechnicalInnovationSplitContainer.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TechnicalInnovationSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcEnterWord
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
        Me.WorkPlanSplitContainer = New System.Windows.Forms.SplitContainer
        Me.txtContent = New System.Windows.Forms.TextBox
        Me.lblEenterWord = New System.Windows.Forms.Label
        Me.pbEnterWord = New System.Windows.Forms.PictureBox
        Me.WorkPlanSplitContainer.Panel1.SuspendLayout()
        Me.WorkPlanSplitContainer.Panel2.SuspendLayout()
        Me.WorkPlanSplitContainer.SuspendLayout()
        CType(Me.pbEnterWord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WorkPlanSplitContainer
        '
        Me.WorkPlanSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorkPlanSplitContainer.IsSplitterFixed = True
        Me.WorkPlanSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.WorkPlanSplitContainer.Name = "WorkPlanSplitContainer"
        Me.WorkPlanSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'WorkPlanSplitContainer.Panel1
        '
        Me.WorkPlanSplitContainer.Panel1.Controls.Add(Me.txtContent)
        '
        'WorkPlanSplitContainer.Panel2
        '
        Me.WorkPlanSplitContainer.Panel2.Controls.Add(Me.lblEenterWord)
        Me.WorkPlanSplitContainer.Panel2.Controls.Add(Me.pbEnterWord)
        Me.WorkPlanSplitContainer.Size = New System.Drawing.Size(760, 449)
        Me.WorkPlanSplitContainer.SplitterDistance = 98
        Me.WorkPlanSplitContainer.SplitterWidth = 1
        Me.WorkPlanSplitContainer.TabIndex = 9
        '
        'txtContent
        '
        Me.txtContent.BackColor = System.Drawing.SystemColors.Window
        Me.txtContent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContent.Enabled = False
        Me.txtContent.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtContent.ForeColor = System.Drawing.Color.Black
        Me.txtContent.Location = New System.Drawing.Point(14, 13)
        Me.txtContent.Multiline = True
        Me.txtContent.Name = "txtContent"
        Me.txtContent.ReadOnly = True
        Me.txtContent.Size = New System.Drawing.Size(729, 65)
        Me.txtContent.TabIndex = 4
        '
        'lblEenterWord
        '
        Me.lblEenterWord.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblEenterWord.AutoSize = True
        Me.lblEenterWord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEenterWord.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblEenterWord.ForeColor = System.Drawing.Color.Black
        Me.lblEenterWord.Location = New System.Drawing.Point(318, 147)
        Me.lblEenterWord.Name = "lblEenterWord"
        Me.lblEenterWord.Size = New System.Drawing.Size(134, 25)
        Me.lblEenterWord.TabIndex = 10
        Me.lblEenterWord.Text = "进入word填写"
        '
        'pbEnterWord
        '
        Me.pbEnterWord.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pbEnterWord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbEnterWord.Image = My.Resources.Resources.进入Word
        Me.pbEnterWord.Location = New System.Drawing.Point(341, 96)
        Me.pbEnterWord.Name = "pbEnterWord"
        Me.pbEnterWord.Size = New System.Drawing.Size(86, 47)
        Me.pbEnterWord.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbEnterWord.TabIndex = 9
        Me.pbEnterWord.TabStop = False
        '
        'UcEnterWord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.WorkPlanSplitContainer)
        Me.Name = "UcEnterWord"
        Me.Size = New System.Drawing.Size(760, 449)
        Me.WorkPlanSplitContainer.Panel1.ResumeLayout(False)
        Me.WorkPlanSplitContainer.Panel1.PerformLayout()
        Me.WorkPlanSplitContainer.Panel2.ResumeLayout(False)
        Me.WorkPlanSplitContainer.Panel2.PerformLayout()
        Me.WorkPlanSplitContainer.ResumeLayout(False)
        CType(Me.pbEnterWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WorkPlanSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents txtContent As System.Windows.Forms.TextBox
    Friend WithEvents lblEenterWord As System.Windows.Forms.Label
    Friend WithEvents pbEnterWord As System.Windows.Forms.PictureBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRecommendation
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.splitMain = New System.Windows.Forms.SplitContainer
        Me.splitLeft = New System.Windows.Forms.SplitContainer
        Me.tvContent = New System.Windows.Forms.TreeView
        Me.tvCode = New System.Windows.Forms.TreeView
        Me.pnlQuery = New System.Windows.Forms.Panel
        Me.txtQuery = New System.Windows.Forms.TextBox
        Me.btnQuery = New System.Windows.Forms.Button
        Me.pnlContent = New System.Windows.Forms.Panel
        Me.pnlButtons = New System.Windows.Forms.FlowLayoutPanel
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnMoveUp = New System.Windows.Forms.Button
        Me.btnMoveDown = New System.Windows.Forms.Button
        Me.lblHint = New System.Windows.Forms.Label
        Me.splitMain.Panel1.SuspendLayout()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        Me.splitLeft.Panel1.SuspendLayout()
        Me.splitLeft.Panel2.SuspendLayout()
        Me.splitLeft.SuspendLayout()
        Me.pnlQuery.SuspendLayout()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'splitMain：左边为内容目录及代码，右边为填写区
        '
        Me.splitMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMain.Name = "splitMain"
        Me.splitMain.Panel1.Controls.Add(Me.splitLeft)
        Me.splitMain.Panel2.Controls.Add(Me.pnlContent)
        Me.splitMain.Panel2.Controls.Add(Me.pnlButtons)
        Me.splitMain.Panel2.Controls.Add(Me.lblHint)
        Me.splitMain.Size = New System.Drawing.Size(1000, 700)
        Me.splitMain.SplitterDistance = 240
        '
        'splitLeft：上边为内容目录，下边为代码
        '
        Me.splitLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitLeft.Name = "splitLeft"
        Me.splitLeft.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.splitLeft.Panel1.Controls.Add(Me.tvContent)
        Me.splitLeft.Panel2.Controls.Add(Me.tvCode)
        Me.splitLeft.Panel2.Controls.Add(Me.pnlQuery)
        Me.splitLeft.Size = New System.Drawing.Size(240, 700)
        Me.splitLeft.SplitterDistance = 300
        '
        'tvContent
        '
        Me.tvContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvContent.HideSelection = False
        Me.tvContent.Name = "tvContent"
        '
        'tvCode
        '
        Me.tvCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvCode.HideSelection = False
        Me.tvCode.Name = "tvCode"
        '
        'pnlQuery
        '
        Me.pnlQuery.Controls.Add(Me.txtQuery)
        Me.pnlQuery.Controls.Add(Me.btnQuery)
        Me.pnlQuery.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlQuery.Name = "pnlQuery"
        Me.pnlQuery.Size = New System.Drawing.Size(240, 28)
        '
        'txtQuery
        '
        Me.txtQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtQuery.Name = "txtQuery"
        '
        'btnQuery
        '
        Me.btnQuery.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnQuery.Enabled = False
        Me.btnQuery.Name = "btnQuery"
        Me.btnQuery.Size = New System.Drawing.Size(60, 28)
        Me.btnQuery.Text = "查询"
        '
        'pnlContent
        '
        Me.pnlContent.AutoScroll = True
        Me.pnlContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContent.Name = "pnlContent"
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnEdit)
        Me.pnlButtons.Controls.Add(Me.btnSave)
        Me.pnlButtons.Controls.Add(Me.btnAdd)
        Me.pnlButtons.Controls.Add(Me.btnDel)
        Me.pnlButtons.Controls.Add(Me.btnMoveUp)
        Me.pnlButtons.Controls.Add(Me.btnMoveDown)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(756, 34)
        '
        'btnEdit
        '
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Text = "编辑"
        '
        'btnSave
        '
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'btnAdd
        '
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Text = "增加"
        '
        'btnDel
        '
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Text = "删除"
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Text = "上移"
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Text = "下移"
        '
        'lblHint：填写提示
        '
        Me.lblHint.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHint.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHint.ForeColor = System.Drawing.Color.Blue
        Me.lblHint.Name = "lblHint"
        Me.lblHint.Size = New System.Drawing.Size(756, 60)
        '
        'FrmRecommendation
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.splitMain)
        Me.Name = "FrmRecommendation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.splitMain.Panel1.ResumeLayout(False)
        Me.splitMain.Panel2.ResumeLayout(False)
        Me.splitMain.ResumeLayout(False)
        Me.splitLeft.Panel1.ResumeLayout(False)
        Me.splitLeft.Panel2.ResumeLayout(False)
        Me.splitLeft.ResumeLayout(False)
        Me.pnlQuery.ResumeLayout(False)
        Me.pnlQuery.PerformLayout()
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents splitLeft As System.Windows.Forms.SplitContainer
    Friend WithEvents tvContent As System.Windows.Forms.TreeView
    Friend WithEvents tvCode As System.Windows.Forms.TreeView
    Friend WithEvents pnlQuery As System.Windows.Forms.Panel
    Friend WithEvents txtQuery As System.Windows.Forms.TextBox
    Friend WithEvents btnQuery As System.Windows.Forms.Button
    Friend WithEvents pnlContent As System.Windows.Forms.Panel
    Friend WithEvents pnlButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnMoveUp As System.Windows.Forms.Button
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents lblHint As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcCommonEffectiveness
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtC4Sum = New System.Windows.Forms.TextBox
        Me.txtC3Sum = New System.Windows.Forms.TextBox
        Me.txtC2Sum = New System.Windows.Forms.TextBox
        Me.txt2013C4 = New System.Windows.Forms.TextBox
        Me.txt2013C3 = New System.Windows.Forms.TextBox
        Me.txt2013C2 = New System.Windows.Forms.TextBox
        Me.txt2012C4 = New System.Windows.Forms.TextBox
        Me.txt2012C3 = New System.Windows.Forms.TextBox
        Me.txt2012C1 = New System.Windows.Forms.TextBox
        Me.txt2011C4 = New System.Windows.Forms.TextBox
        Me.txt2011C3 = New System.Windows.Forms.TextBox
        Me.txt2011C1 = New System.Windows.Forms.TextBox
        Me.txtPaybackPeriod = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtTotalInvestment = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblHint = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtBenefit = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.EconomicAndSocialEffectSplitContainer = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtInstruction = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtC1Sum = New System.Windows.Forms.TextBox
        Me.txt2013C1 = New System.Windows.Forms.TextBox
        Me.txt2011C2 = New System.Windows.Forms.TextBox
        Me.txt2012C2 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.EconomicAndSocialEffectSplitContainer.Panel1.SuspendLayout()
        Me.EconomicAndSocialEffectSplitContainer.Panel2.SuspendLayout()
        Me.EconomicAndSocialEffectSplitContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(18, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 577)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtC4Sum, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtC3Sum, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtC2Sum, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2013C4, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2013C3, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2013C2, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2012C4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2012C3, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2012C1, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2011C4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2011C3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2011C1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPaybackPeriod, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtC1Sum, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2013C1, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2011C2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txt2012C2, 2, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(708, 554)
        Me.TableLayoutPanel1.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(4, 187)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(134, 30)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "累计"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(4, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(134, 30)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "2013"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(4, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(134, 30)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "2012"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(4, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(134, 30)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "2011"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtC4Sum
        '
        Me.txtC4Sum.BackColor = System.Drawing.Color.White
        Me.txtC4Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC4Sum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtC4Sum.Enabled = False
        Me.txtC4Sum.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtC4Sum.ForeColor = System.Drawing.Color.Purple
        Me.txtC4Sum.Location = New System.Drawing.Point(568, 192)
        Me.txtC4Sum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtC4Sum.MaxLength = 13
        Me.txtC4Sum.Multiline = True
        Me.txtC4Sum.Name = "txtC4Sum"
        Me.txtC4Sum.ReadOnly = True
        Me.txtC4Sum.ShortcutsEnabled = False
        Me.txtC4Sum.Size = New System.Drawing.Size(136, 20)
        Me.txtC4Sum.TabIndex = 60
        Me.txtC4Sum.Tag = ""
        Me.txtC4Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC3Sum
        '
        Me.txtC3Sum.BackColor = System.Drawing.Color.White
        Me.txtC3Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC3Sum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtC3Sum.Enabled = False
        Me.txtC3Sum.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtC3Sum.ForeColor = System.Drawing.Color.Purple
        Me.txtC3Sum.Location = New System.Drawing.Point(427, 192)
        Me.txtC3Sum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtC3Sum.MaxLength = 13
        Me.txtC3Sum.Multiline = True
        Me.txtC3Sum.Name = "txtC3Sum"
        Me.txtC3Sum.ReadOnly = True
        Me.txtC3Sum.ShortcutsEnabled = False
        Me.txtC3Sum.Size = New System.Drawing.Size(134, 20)
        Me.txtC3Sum.TabIndex = 59
        Me.txtC3Sum.Tag = ""
        Me.txtC3Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtC2Sum
        '
        Me.txtC2Sum.BackColor = System.Drawing.Color.White
        Me.txtC2Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC2Sum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtC2Sum.Enabled = False
        Me.txtC2Sum.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtC2Sum.ForeColor = System.Drawing.Color.Purple
        Me.txtC2Sum.Location = New System.Drawing.Point(286, 192)
        Me.txtC2Sum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtC2Sum.MaxLength = 13
        Me.txtC2Sum.Multiline = True
        Me.txtC2Sum.Name = "txtC2Sum"
        Me.txtC2Sum.ReadOnly = True
        Me.txtC2Sum.ShortcutsEnabled = False
        Me.txtC2Sum.Size = New System.Drawing.Size(134, 20)
        Me.txtC2Sum.TabIndex = 58
        Me.txtC2Sum.Tag = ""
        Me.txtC2Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2013C4
        '
        Me.txt2013C4.BackColor = System.Drawing.Color.White
        Me.txt2013C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2013C4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2013C4.Enabled = False
        Me.txt2013C4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2013C4.ForeColor = System.Drawing.Color.Purple
        Me.txt2013C4.Location = New System.Drawing.Point(568, 161)
        Me.txt2013C4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2013C4.MaxLength = 13
        Me.txt2013C4.Multiline = True
        Me.txt2013C4.Name = "txt2013C4"
        Me.txt2013C4.ShortcutsEnabled = False
        Me.txt2013C4.Size = New System.Drawing.Size(136, 20)
        Me.txt2013C4.TabIndex = 56
        Me.txt2013C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2013C3
        '
        Me.txt2013C3.BackColor = System.Drawing.Color.White
        Me.txt2013C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2013C3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2013C3.Enabled = False
        Me.txt2013C3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2013C3.ForeColor = System.Drawing.Color.Purple
        Me.txt2013C3.Location = New System.Drawing.Point(427, 161)
        Me.txt2013C3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2013C3.MaxLength = 13
        Me.txt2013C3.Multiline = True
        Me.txt2013C3.Name = "txt2013C3"
        Me.txt2013C3.ShortcutsEnabled = False
        Me.txt2013C3.Size = New System.Drawing.Size(134, 20)
        Me.txt2013C3.TabIndex = 55
        Me.txt2013C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2013C2
        '
        Me.txt2013C2.BackColor = System.Drawing.Color.White
        Me.txt2013C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2013C2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2013C2.Enabled = False
        Me.txt2013C2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2013C2.ForeColor = System.Drawing.Color.Purple
        Me.txt2013C2.Location = New System.Drawing.Point(286, 161)
        Me.txt2013C2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2013C2.MaxLength = 13
        Me.txt2013C2.Multiline = True
        Me.txt2013C2.Name = "txt2013C2"
        Me.txt2013C2.ShortcutsEnabled = False
        Me.txt2013C2.Size = New System.Drawing.Size(134, 20)
        Me.txt2013C2.TabIndex = 54
        Me.txt2013C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2012C4
        '
        Me.txt2012C4.BackColor = System.Drawing.Color.White
        Me.txt2012C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2012C4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2012C4.Enabled = False
        Me.txt2012C4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2012C4.ForeColor = System.Drawing.Color.Purple
        Me.txt2012C4.Location = New System.Drawing.Point(568, 130)
        Me.txt2012C4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2012C4.MaxLength = 13
        Me.txt2012C4.Multiline = True
        Me.txt2012C4.Name = "txt2012C4"
        Me.txt2012C4.ShortcutsEnabled = False
        Me.txt2012C4.Size = New System.Drawing.Size(136, 20)
        Me.txt2012C4.TabIndex = 51
        Me.txt2012C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2012C3
        '
        Me.txt2012C3.BackColor = System.Drawing.Color.White
        Me.txt2012C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2012C3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2012C3.Enabled = False
        Me.txt2012C3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2012C3.ForeColor = System.Drawing.Color.Purple
        Me.txt2012C3.Location = New System.Drawing.Point(427, 130)
        Me.txt2012C3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2012C3.MaxLength = 13
        Me.txt2012C3.Multiline = True
        Me.txt2012C3.Name = "txt2012C3"
        Me.txt2012C3.ShortcutsEnabled = False
        Me.txt2012C3.Size = New System.Drawing.Size(134, 20)
        Me.txt2012C3.TabIndex = 50
        Me.txt2012C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2012C1
        '
        Me.txt2012C1.BackColor = System.Drawing.Color.White
        Me.txt2012C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2012C1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2012C1.Enabled = False
        Me.txt2012C1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2012C1.ForeColor = System.Drawing.Color.Purple
        Me.txt2012C1.Location = New System.Drawing.Point(145, 130)
        Me.txt2012C1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2012C1.MaxLength = 13
        Me.txt2012C1.Multiline = True
        Me.txt2012C1.Name = "txt2012C1"
        Me.txt2012C1.ShortcutsEnabled = False
        Me.txt2012C1.Size = New System.Drawing.Size(134, 20)
        Me.txt2012C1.TabIndex = 48
        Me.txt2012C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2011C4
        '
        Me.txt2011C4.BackColor = System.Drawing.Color.White
        Me.txt2011C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2011C4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2011C4.Enabled = False
        Me.txt2011C4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2011C4.ForeColor = System.Drawing.Color.Purple
        Me.txt2011C4.Location = New System.Drawing.Point(568, 99)
        Me.txt2011C4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2011C4.MaxLength = 13
        Me.txt2011C4.Multiline = True
        Me.txt2011C4.Name = "txt2011C4"
        Me.txt2011C4.ShortcutsEnabled = False
        Me.txt2011C4.Size = New System.Drawing.Size(136, 20)
        Me.txt2011C4.TabIndex = 46
        Me.txt2011C4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2011C3
        '
        Me.txt2011C3.BackColor = System.Drawing.Color.White
        Me.txt2011C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2011C3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2011C3.Enabled = False
        Me.txt2011C3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2011C3.ForeColor = System.Drawing.Color.Purple
        Me.txt2011C3.Location = New System.Drawing.Point(427, 99)
        Me.txt2011C3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2011C3.MaxLength = 13
        Me.txt2011C3.Multiline = True
        Me.txt2011C3.Name = "txt2011C3"
        Me.txt2011C3.ShortcutsEnabled = False
        Me.txt2011C3.Size = New System.Drawing.Size(134, 20)
        Me.txt2011C3.TabIndex = 45
        Me.txt2011C3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2011C1
        '
        Me.txt2011C1.BackColor = System.Drawing.Color.White
        Me.txt2011C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2011C1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2011C1.Enabled = False
        Me.txt2011C1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2011C1.ForeColor = System.Drawing.Color.Purple
        Me.txt2011C1.Location = New System.Drawing.Point(145, 99)
        Me.txt2011C1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2011C1.MaxLength = 13
        Me.txt2011C1.Multiline = True
        Me.txt2011C1.Name = "txt2011C1"
        Me.txt2011C1.ShortcutsEnabled = False
        Me.txt2011C1.Size = New System.Drawing.Size(134, 20)
        Me.txt2011C1.TabIndex = 44
        Me.txt2011C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPaybackPeriod
        '
        Me.txtPaybackPeriod.BackColor = System.Drawing.Color.White
        Me.txtPaybackPeriod.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPaybackPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPaybackPeriod.Enabled = False
        Me.txtPaybackPeriod.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPaybackPeriod.ForeColor = System.Drawing.Color.Purple
        Me.txtPaybackPeriod.Location = New System.Drawing.Point(568, 37)
        Me.txtPaybackPeriod.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtPaybackPeriod.MaxLength = 13
        Me.txtPaybackPeriod.Multiline = True
        Me.txtPaybackPeriod.Name = "txtPaybackPeriod"
        Me.txtPaybackPeriod.ShortcutsEnabled = False
        Me.txtPaybackPeriod.Size = New System.Drawing.Size(136, 20)
        Me.txtPaybackPeriod.TabIndex = 42
        Me.txtPaybackPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(427, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(134, 30)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "创收外汇(美元)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(286, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 30)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "新增税收"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(145, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 30)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "新增利润"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(427, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 30)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "回收期(年)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 2)
        Me.Panel4.Controls.Add(Me.txtTotalInvestment)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(142, 32)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel4.Size = New System.Drawing.Size(281, 30)
        Me.Panel4.TabIndex = 1
        '
        'txtTotalInvestment
        '
        Me.txtTotalInvestment.BackColor = System.Drawing.Color.White
        Me.txtTotalInvestment.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalInvestment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalInvestment.Enabled = False
        Me.txtTotalInvestment.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtTotalInvestment.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalInvestment.Location = New System.Drawing.Point(3, 5)
        Me.txtTotalInvestment.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtTotalInvestment.MaxLength = 13
        Me.txtTotalInvestment.Multiline = True
        Me.txtTotalInvestment.Name = "txtTotalInvestment"
        Me.txtTotalInvestment.ShortcutsEnabled = False
        Me.txtTotalInvestment.Size = New System.Drawing.Size(275, 20)
        Me.txtTotalInvestment.TabIndex = 40
        Me.txtTotalInvestment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 5)
        Me.Panel2.Controls.Add(Me.lblHint)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(706, 30)
        Me.Panel2.TabIndex = 0
        '
        'lblHint
        '
        Me.lblHint.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblHint.Location = New System.Drawing.Point(89, -1)
        Me.lblHint.Name = "lblHint"
        Me.lblHint.Size = New System.Drawing.Size(384, 29)
        Me.lblHint.TabIndex = 7
        Me.lblHint.Text = "（社会公益类，国家安全类项目可以不填此栏目）"
        Me.lblHint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHint.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(554, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 21)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "单位：万元人民币"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, -1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 29)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "3.经济效益"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 5)
        Me.Panel3.Controls.Add(Me.SplitContainer2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 379)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(706, 174)
        Me.Panel3.TabIndex = 2
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtBenefit)
        Me.SplitContainer2.Size = New System.Drawing.Size(706, 174)
        Me.SplitContainer2.SplitterDistance = 30
        Me.SplitContainer2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(706, 30)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "4.社会效益（限200字）"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBenefit
        '
        Me.txtBenefit.BackColor = System.Drawing.Color.White
        Me.txtBenefit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBenefit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBenefit.Enabled = False
        Me.txtBenefit.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtBenefit.Location = New System.Drawing.Point(0, 0)
        Me.txtBenefit.MaxLength = 200
        Me.txtBenefit.Multiline = True
        Me.txtBenefit.Name = "txtBenefit"
        Me.txtBenefit.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtBenefit.Size = New System.Drawing.Size(706, 140)
        Me.txtBenefit.TabIndex = 54
        '
        'Panel5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel5, 5)
        Me.Panel5.Controls.Add(Me.EconomicAndSocialEffectSplitContainer)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(1, 218)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(706, 160)
        Me.Panel5.TabIndex = 3
        '
        'EconomicAndSocialEffectSplitContainer
        '
        Me.EconomicAndSocialEffectSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EconomicAndSocialEffectSplitContainer.IsSplitterFixed = True
        Me.EconomicAndSocialEffectSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.EconomicAndSocialEffectSplitContainer.Name = "EconomicAndSocialEffectSplitContainer"
        Me.EconomicAndSocialEffectSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'EconomicAndSocialEffectSplitContainer.Panel1
        '
        Me.EconomicAndSocialEffectSplitContainer.Panel1.Controls.Add(Me.Label1)
        '
        'EconomicAndSocialEffectSplitContainer.Panel2
        '
        Me.EconomicAndSocialEffectSplitContainer.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.EconomicAndSocialEffectSplitContainer.Panel2.Controls.Add(Me.txtInstruction)
        Me.EconomicAndSocialEffectSplitContainer.Size = New System.Drawing.Size(706, 160)
        Me.EconomicAndSocialEffectSplitContainer.SplitterDistance = 28
        Me.EconomicAndSocialEffectSplitContainer.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(706, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "经济效益额的计算依据及社会效益说明：（限200字）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInstruction
        '
        Me.txtInstruction.BackColor = System.Drawing.Color.White
        Me.txtInstruction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInstruction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInstruction.Enabled = False
        Me.txtInstruction.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtInstruction.Location = New System.Drawing.Point(0, 0)
        Me.txtInstruction.MaxLength = 200
        Me.txtInstruction.Multiline = True
        Me.txtInstruction.Name = "txtInstruction"
        Me.txtInstruction.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInstruction.Size = New System.Drawing.Size(706, 128)
        Me.txtInstruction.TabIndex = 53
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(4, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 30)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "项目总投资"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 30)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "年份"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(568, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 30)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "节支总额"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtC1Sum
        '
        Me.txtC1Sum.BackColor = System.Drawing.Color.White
        Me.txtC1Sum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtC1Sum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtC1Sum.Enabled = False
        Me.txtC1Sum.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtC1Sum.ForeColor = System.Drawing.Color.Purple
        Me.txtC1Sum.Location = New System.Drawing.Point(145, 192)
        Me.txtC1Sum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtC1Sum.MaxLength = 13
        Me.txtC1Sum.Multiline = True
        Me.txtC1Sum.Name = "txtC1Sum"
        Me.txtC1Sum.ReadOnly = True
        Me.txtC1Sum.ShortcutsEnabled = False
        Me.txtC1Sum.Size = New System.Drawing.Size(134, 20)
        Me.txtC1Sum.TabIndex = 61
        Me.txtC1Sum.Tag = ""
        Me.txtC1Sum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2013C1
        '
        Me.txt2013C1.BackColor = System.Drawing.Color.White
        Me.txt2013C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2013C1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2013C1.Enabled = False
        Me.txt2013C1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2013C1.ForeColor = System.Drawing.Color.Purple
        Me.txt2013C1.Location = New System.Drawing.Point(145, 161)
        Me.txt2013C1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2013C1.MaxLength = 13
        Me.txt2013C1.Multiline = True
        Me.txt2013C1.Name = "txt2013C1"
        Me.txt2013C1.ShortcutsEnabled = False
        Me.txt2013C1.Size = New System.Drawing.Size(134, 20)
        Me.txt2013C1.TabIndex = 62
        Me.txt2013C1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2011C2
        '
        Me.txt2011C2.BackColor = System.Drawing.Color.White
        Me.txt2011C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2011C2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2011C2.Enabled = False
        Me.txt2011C2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2011C2.ForeColor = System.Drawing.Color.Purple
        Me.txt2011C2.Location = New System.Drawing.Point(286, 99)
        Me.txt2011C2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2011C2.MaxLength = 13
        Me.txt2011C2.Multiline = True
        Me.txt2011C2.Name = "txt2011C2"
        Me.txt2011C2.ShortcutsEnabled = False
        Me.txt2011C2.Size = New System.Drawing.Size(134, 20)
        Me.txt2011C2.TabIndex = 49
        Me.txt2011C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt2012C2
        '
        Me.txt2012C2.BackColor = System.Drawing.Color.White
        Me.txt2012C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2012C2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt2012C2.Enabled = False
        Me.txt2012C2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txt2012C2.ForeColor = System.Drawing.Color.Purple
        Me.txt2012C2.Location = New System.Drawing.Point(286, 130)
        Me.txt2012C2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt2012C2.MaxLength = 13
        Me.txt2012C2.Multiline = True
        Me.txt2012C2.Name = "txt2012C2"
        Me.txt2012C2.ShortcutsEnabled = False
        Me.txt2012C2.Size = New System.Drawing.Size(134, 20)
        Me.txt2012C2.TabIndex = 41
        Me.txt2012C2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UcCommonEffectiveness
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UcCommonEffectiveness"
        Me.Size = New System.Drawing.Size(682, 376)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.EconomicAndSocialEffectSplitContainer.Panel1.ResumeLayout(False)
        Me.EconomicAndSocialEffectSplitContainer.Panel2.ResumeLayout(False)
        Me.EconomicAndSocialEffectSplitContainer.Panel2.PerformLayout()
        Me.EconomicAndSocialEffectSplitContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtC4Sum As System.Windows.Forms.TextBox
    Friend WithEvents txtC3Sum As System.Windows.Forms.TextBox
    Friend WithEvents txtC2Sum As System.Windows.Forms.TextBox
    Friend WithEvents txt2013C4 As System.Windows.Forms.TextBox
    Friend WithEvents txt2013C3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2013C2 As System.Windows.Forms.TextBox
    Friend WithEvents txt2012C4 As System.Windows.Forms.TextBox
    Friend WithEvents txt2012C3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2012C1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2011C4 As System.Windows.Forms.TextBox
    Friend WithEvents txt2011C3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2011C1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPaybackPeriod As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtTotalInvestment As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBenefit As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents EconomicAndSocialEffectSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtInstruction As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtC1Sum As System.Windows.Forms.TextBox
    Friend WithEvents txt2013C1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2011C2 As System.Windows.Forms.TextBox
    Friend WithEvents txt2012C2 As System.Windows.Forms.TextBox
    Friend WithEvents lblHint As System.Windows.Forms.Label

End Class

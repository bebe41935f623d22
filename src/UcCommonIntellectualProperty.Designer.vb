<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcCommonIntellectualProperty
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.序号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.知识产权类别 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.知识产权类别代码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.知识产权具体名称 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.国家地区 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.国家代码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.授权 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.授权日期 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.证书编号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.权利人 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.发明人 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblCountryCode = New System.Windows.Forms.Label
        Me.lblTypeCode = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtWarrantDate = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblWarrant = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtWarrant = New System.Windows.Forms.TextBox
        Me.txtNumber = New System.Windows.Forms.TextBox
        Me.txtObligee = New System.Windows.Forms.TextBox
        Me.txtInventor = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtType = New System.Windows.Forms.TextBox
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.SuspendLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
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
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.lblCountryCode)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.lblTypeCode)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Size = New System.Drawing.Size(780, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.SplitterDistance = 122
        Me.ProofOfIntellectualPropertyRightsSplitContainer.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.序号, Me.知识产权类别, Me.知识产权类别代码, Me.知识产权具体名称, Me.国家地区, Me.国家代码, Me.授权, Me.授权日期, Me.证书编号, Me.权利人, Me.发明人})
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
        '知识产权类别
        '
        Me.知识产权类别.HeaderText = "知识产权类别"
        Me.知识产权类别.Name = "知识产权类别"
        Me.知识产权类别.ReadOnly = True
        Me.知识产权类别.Width = 235
        '
        '知识产权类别代码
        '
        Me.知识产权类别代码.HeaderText = "知识产权类别代码"
        Me.知识产权类别代码.Name = "知识产权类别代码"
        Me.知识产权类别代码.ReadOnly = True
        Me.知识产权类别代码.Visible = False
        '
        '知识产权具体名称
        '
        Me.知识产权具体名称.HeaderText = "知识产权具体名称"
        Me.知识产权具体名称.Name = "知识产权具体名称"
        Me.知识产权具体名称.ReadOnly = True
        Me.知识产权具体名称.Width = 307
        '
        '国家地区
        '
        Me.国家地区.HeaderText = "国家(地区)"
        Me.国家地区.Name = "国家地区"
        Me.国家地区.ReadOnly = True
        Me.国家地区.Width = 135
        '
        '国家代码
        '
        Me.国家代码.HeaderText = "国家代码"
        Me.国家代码.Name = "国家代码"
        Me.国家代码.ReadOnly = True
        Me.国家代码.Visible = False
        '
        '授权
        '
        Me.授权.HeaderText = "授权"
        Me.授权.Name = "授权"
        Me.授权.ReadOnly = True
        Me.授权.Visible = False
        '
        '授权日期
        '
        Me.授权日期.HeaderText = "授权日期"
        Me.授权日期.Name = "授权日期"
        Me.授权日期.ReadOnly = True
        Me.授权日期.Visible = False
        '
        '证书编号
        '
        Me.证书编号.HeaderText = "证书编号"
        Me.证书编号.Name = "证书编号"
        Me.证书编号.ReadOnly = True
        Me.证书编号.Visible = False
        '
        '权利人
        '
        Me.权利人.HeaderText = "权利人"
        Me.权利人.Name = "权利人"
        Me.权利人.ReadOnly = True
        Me.权利人.Visible = False
        '
        '发明人
        '
        Me.发明人.HeaderText = "发明人"
        Me.发明人.Name = "发明人"
        Me.发明人.ReadOnly = True
        Me.发明人.Visible = False
        '
        'lblCountryCode
        '
        Me.lblCountryCode.Location = New System.Drawing.Point(719, 88)
        Me.lblCountryCode.Name = "lblCountryCode"
        Me.lblCountryCode.Size = New System.Drawing.Size(47, 16)
        Me.lblCountryCode.TabIndex = 73
        Me.lblCountryCode.Visible = False
        '
        'lblTypeCode
        '
        Me.lblTypeCode.Location = New System.Drawing.Point(719, 26)
        Me.lblTypeCode.Name = "lblTypeCode"
        Me.lblTypeCode.Size = New System.Drawing.Size(47, 16)
        Me.lblTypeCode.TabIndex = 72
        Me.lblTypeCode.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.txtWarrantDate, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txtName, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblWarrant, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCountry, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txtWarrant, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.txtNumber, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.txtObligee, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.txtInventor, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtType, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(52, 18)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(652, 249)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(4, 218)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(194, 30)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "发明人"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWarrantDate
        '
        Me.txtWarrantDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtWarrantDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWarrantDate.Enabled = False
        Me.txtWarrantDate.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWarrantDate.Location = New System.Drawing.Point(205, 130)
        Me.txtWarrantDate.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtWarrantDate.MaxLength = 10
        Me.txtWarrantDate.Multiline = True
        Me.txtWarrantDate.Name = "txtWarrantDate"
        Me.txtWarrantDate.ShortcutsEnabled = False
        Me.txtWarrantDate.Size = New System.Drawing.Size(442, 20)
        Me.txtWarrantDate.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(4, 156)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(194, 30)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "证书编号"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtName.Location = New System.Drawing.Point(205, 37)
        Me.txtName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtName.MaxLength = 200
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(443, 20)
        Me.txtName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 30)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "知识产权具体名称"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWarrant
        '
        Me.lblWarrant.BackColor = System.Drawing.Color.Transparent
        Me.lblWarrant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWarrant.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblWarrant.ForeColor = System.Drawing.Color.Black
        Me.lblWarrant.Location = New System.Drawing.Point(4, 94)
        Me.lblWarrant.Name = "lblWarrant"
        Me.lblWarrant.Size = New System.Drawing.Size(194, 30)
        Me.lblWarrant.TabIndex = 56
        Me.lblWarrant.Text = "授权号"
        Me.lblWarrant.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 30)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "授权日期"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCountry
        '
        Me.txtCountry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCountry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCountry.Enabled = False
        Me.txtCountry.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtCountry.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCountry.Location = New System.Drawing.Point(205, 68)
        Me.txtCountry.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtCountry.Multiline = True
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.ReadOnly = True
        Me.txtCountry.Size = New System.Drawing.Size(443, 20)
        Me.txtCountry.TabIndex = 3
        Me.txtCountry.Tag = "country"
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(4, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(194, 30)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "权利人"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWarrant
        '
        Me.txtWarrant.BackColor = System.Drawing.SystemColors.Window
        Me.txtWarrant.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWarrant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWarrant.Enabled = False
        Me.txtWarrant.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtWarrant.Location = New System.Drawing.Point(205, 99)
        Me.txtWarrant.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtWarrant.MaxLength = 100
        Me.txtWarrant.Multiline = True
        Me.txtWarrant.Name = "txtWarrant"
        Me.txtWarrant.Size = New System.Drawing.Size(443, 20)
        Me.txtWarrant.TabIndex = 4
        '
        'txtNumber
        '
        Me.txtNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNumber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumber.Enabled = False
        Me.txtNumber.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtNumber.Location = New System.Drawing.Point(205, 161)
        Me.txtNumber.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtNumber.MaxLength = 100
        Me.txtNumber.Multiline = True
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(443, 20)
        Me.txtNumber.TabIndex = 6
        '
        'txtObligee
        '
        Me.txtObligee.BackColor = System.Drawing.SystemColors.Window
        Me.txtObligee.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtObligee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObligee.Enabled = False
        Me.txtObligee.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtObligee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtObligee.Location = New System.Drawing.Point(205, 192)
        Me.txtObligee.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtObligee.MaxLength = 100
        Me.txtObligee.Multiline = True
        Me.txtObligee.Name = "txtObligee"
        Me.txtObligee.Size = New System.Drawing.Size(443, 20)
        Me.txtObligee.TabIndex = 7
        '
        'txtInventor
        '
        Me.txtInventor.BackColor = System.Drawing.SystemColors.Window
        Me.txtInventor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInventor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInventor.Enabled = False
        Me.txtInventor.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtInventor.Location = New System.Drawing.Point(205, 223)
        Me.txtInventor.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtInventor.MaxLength = 100
        Me.txtInventor.Multiline = True
        Me.txtInventor.Name = "txtInventor"
        Me.txtInventor.Size = New System.Drawing.Size(443, 20)
        Me.txtInventor.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 30)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "国家（地区）"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 30)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "知识产权类别"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtType
        '
        Me.txtType.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtType.Enabled = False
        Me.txtType.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtType.Location = New System.Drawing.Point(205, 6)
        Me.txtType.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtType.MaxLength = 200
        Me.txtType.Multiline = True
        Me.txtType.Name = "txtType"
        Me.txtType.ReadOnly = True
        Me.txtType.Size = New System.Drawing.Size(443, 20)
        Me.txtType.TabIndex = 0
        Me.txtType.TabStop = False
        Me.txtType.Tag = "intellectualProperty"
        '
        'UcCommonIntellectualProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ProofOfIntellectualPropertyRightsSplitContainer)
        Me.DoubleBuffered = True
        Me.Name = "UcCommonIntellectualProperty"
        Me.Size = New System.Drawing.Size(780, 449)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel1.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.ResumeLayout(False)
        Me.ProofOfIntellectualPropertyRightsSplitContainer.Panel2.PerformLayout()
        Me.ProofOfIntellectualPropertyRightsSplitContainer.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProofOfIntellectualPropertyRightsSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblWarrant As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtWarrant As System.Windows.Forms.TextBox
    Friend WithEvents txtWarrantDate As System.Windows.Forms.TextBox
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtObligee As System.Windows.Forms.TextBox
    Friend WithEvents txtInventor As System.Windows.Forms.TextBox
    Friend WithEvents lblCountryCode As System.Windows.Forms.Label
    Friend WithEvents lblTypeCode As System.Windows.Forms.Label
    Friend WithEvents 序号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 知识产权类别 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 知识产权类别代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 知识产权具体名称 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 国家地区 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 国家代码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 授权 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 授权日期 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 证书编号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 权利人 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 发明人 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

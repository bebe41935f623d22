<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcUcHighTechnologyProgressBaseInfo_popular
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
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.txtResultsNo = New PeltaFen.TextBoxEx()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtPlanAndFundName = New PeltaFen.TextBoxEx()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblSourceCode = New System.Windows.Forms.Label()
        Me.txtSource = New PeltaFen.TextBoxEx()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtTechnicalField = New PeltaFen.TextBoxEx()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.lblIndustryCode = New System.Windows.Forms.Label()
        Me.txtIndustry = New PeltaFen.TextBoxEx()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.txtIssueVolume = New PeltaFen.TextBoxEx()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtCumulativeImpression = New PeltaFen.TextBoxEx()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtWordCount = New PeltaFen.TextBoxEx()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtCumulativeAmount = New PeltaFen.TextBoxEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtRevision = New PeltaFen.TextBoxEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtDistributionUnit = New PeltaFen.TextBoxEx()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.lblSubjectCode1 = New PeltaFen.TextBoxEx()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblSubjectCode2 = New PeltaFen.TextBoxEx()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.lblReviewGroupCode = New System.Windows.Forms.Label()
        Me.txtReviewGroup = New PeltaFen.TextBoxEx()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtStartTime = New PeltaFen.TextBoxEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtChineseName = New PeltaFen.TextBoxEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtEnglishName = New PeltaFen.TextBoxEx()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.txtRecNo = New PeltaFen.TextBoxEx()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblRecUnitCode = New System.Windows.Forms.Label()
        Me.txtRecUnit = New PeltaFen.TextBoxEx()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtComplete = New PeltaFen.TextBoxEx()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.txtSubHeading = New PeltaFen.TextBoxEx()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.txtSubject1 = New PeltaFen.TextBoxEx()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.txtSubject2 = New PeltaFen.TextBoxEx()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblAwardClsCode = New System.Windows.Forms.Label()
        Me.txtAwardCls = New PeltaFen.TextBoxEx()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(20, 20)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(699, 650)
        Me.Panel1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel24, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel22, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel20, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel19, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel18, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel9, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel7, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 8, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel16, 9, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel17, 9, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel26, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel21, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel12, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel23, 7, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel13, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel14, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel15, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 9, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 16
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(699, 650)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel24
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel24, 2)
        Me.Panel24.Controls.Add(Me.txtResultsNo)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel24.Location = New System.Drawing.Point(352, 181)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel24.Size = New System.Drawing.Size(133, 35)
        Me.Panel24.TabIndex = 9
        '
        'txtResultsNo
        '
        Me.txtResultsNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtResultsNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtResultsNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtResultsNo.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtResultsNo.Location = New System.Drawing.Point(3, 7)
        Me.txtResultsNo.MaxByteLength = CType(20UI, UInteger)
        Me.txtResultsNo.Multiline = True
        Me.txtResultsNo.Name = "txtResultsNo"
        Me.txtResultsNo.Size = New System.Drawing.Size(127, 21)
        Me.txtResultsNo.TabIndex = 1
        '
        'Panel22
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel22, 10)
        Me.Panel22.Controls.Add(Me.txtPlanAndFundName)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(1, 490)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Panel22.Size = New System.Drawing.Size(697, 123)
        Me.Panel22.TabIndex = 47
        '
        'txtPlanAndFundName
        '
        Me.txtPlanAndFundName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPlanAndFundName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPlanAndFundName.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPlanAndFundName.Location = New System.Drawing.Point(0, 0)
        Me.txtPlanAndFundName.MaxByteLength = CType(600UI, UInteger)
        Me.txtPlanAndFundName.Multiline = True
        Me.txtPlanAndFundName.Name = "txtPlanAndFundName"
        Me.txtPlanAndFundName.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPlanAndFundName.Size = New System.Drawing.Size(696, 125)
        Me.txtPlanAndFundName.TabIndex = 0
        '
        'Panel20
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel20, 6)
        Me.Panel20.Controls.Add(Me.lblSourceCode)
        Me.Panel20.Controls.Add(Me.txtSource)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel20.Location = New System.Drawing.Point(148, 433)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel20.Size = New System.Drawing.Size(550, 35)
        Me.Panel20.TabIndex = 18
        '
        'lblSourceCode
        '
        Me.lblSourceCode.Location = New System.Drawing.Point(501, 7)
        Me.lblSourceCode.Name = "lblSourceCode"
        Me.lblSourceCode.Size = New System.Drawing.Size(40, 21)
        Me.lblSourceCode.TabIndex = 4
        Me.lblSourceCode.Visible = False
        '
        'txtSource
        '
        Me.txtSource.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSource.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSource.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSource.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSource.Location = New System.Drawing.Point(3, 7)
        Me.txtSource.MaxByteLength = CType(0UI, UInteger)
        Me.txtSource.Multiline = True
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.Size = New System.Drawing.Size(544, 21)
        Me.txtSource.TabIndex = 2
        Me.txtSource.Tag = "source"
        '
        'Panel19
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel19, 6)
        Me.Panel19.Controls.Add(Me.txtTechnicalField)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Location = New System.Drawing.Point(148, 397)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel19.Size = New System.Drawing.Size(550, 35)
        Me.Panel19.TabIndex = 17
        '
        'txtTechnicalField
        '
        Me.txtTechnicalField.BackColor = System.Drawing.SystemColors.Window
        Me.txtTechnicalField.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTechnicalField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTechnicalField.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtTechnicalField.Location = New System.Drawing.Point(3, 7)
        Me.txtTechnicalField.MaxByteLength = CType(100UI, UInteger)
        Me.txtTechnicalField.Multiline = True
        Me.txtTechnicalField.Name = "txtTechnicalField"
        Me.txtTechnicalField.Size = New System.Drawing.Size(544, 21)
        Me.txtTechnicalField.TabIndex = 2
        '
        'Panel18
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel18, 6)
        Me.Panel18.Controls.Add(Me.lblIndustryCode)
        Me.Panel18.Controls.Add(Me.txtIndustry)
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel18.Location = New System.Drawing.Point(148, 361)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel18.Size = New System.Drawing.Size(550, 35)
        Me.Panel18.TabIndex = 16
        '
        'lblIndustryCode
        '
        Me.lblIndustryCode.Location = New System.Drawing.Point(501, 7)
        Me.lblIndustryCode.Name = "lblIndustryCode"
        Me.lblIndustryCode.Size = New System.Drawing.Size(40, 21)
        Me.lblIndustryCode.TabIndex = 5
        Me.lblIndustryCode.Visible = False
        '
        'txtIndustry
        '
        Me.txtIndustry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtIndustry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIndustry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIndustry.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtIndustry.Location = New System.Drawing.Point(3, 7)
        Me.txtIndustry.MaxByteLength = CType(0UI, UInteger)
        Me.txtIndustry.Multiline = True
        Me.txtIndustry.Name = "txtIndustry"
        Me.txtIndustry.ReadOnly = True
        Me.txtIndustry.Size = New System.Drawing.Size(544, 21)
        Me.txtIndustry.TabIndex = 2
        Me.txtIndustry.Tag = "industry"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.txtIssueVolume)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(563, 145)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel9.Size = New System.Drawing.Size(135, 35)
        Me.Panel9.TabIndex = 7
        '
        'txtIssueVolume
        '
        Me.txtIssueVolume.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIssueVolume.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIssueVolume.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtIssueVolume.Location = New System.Drawing.Point(3, 7)
        Me.txtIssueVolume.MaxByteLength = CType(10UI, UInteger)
        Me.txtIssueVolume.Multiline = True
        Me.txtIssueVolume.Name = "txtIssueVolume"
        Me.txtIssueVolume.Size = New System.Drawing.Size(129, 21)
        Me.txtIssueVolume.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.txtCumulativeImpression)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(563, 109)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel8.Size = New System.Drawing.Size(135, 35)
        Me.Panel8.TabIndex = 5
        '
        'txtCumulativeImpression
        '
        Me.txtCumulativeImpression.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCumulativeImpression.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCumulativeImpression.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtCumulativeImpression.Location = New System.Drawing.Point(3, 7)
        Me.txtCumulativeImpression.MaxByteLength = CType(10UI, UInteger)
        Me.txtCumulativeImpression.Multiline = True
        Me.txtCumulativeImpression.Name = "txtCumulativeImpression"
        Me.txtCumulativeImpression.Size = New System.Drawing.Size(129, 21)
        Me.txtCumulativeImpression.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.txtWordCount)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(563, 73)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel7.Size = New System.Drawing.Size(135, 35)
        Me.Panel7.TabIndex = 3
        '
        'txtWordCount
        '
        Me.txtWordCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWordCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWordCount.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtWordCount.Location = New System.Drawing.Point(3, 7)
        Me.txtWordCount.MaxByteLength = CType(10UI, UInteger)
        Me.txtWordCount.Multiline = True
        Me.txtWordCount.Name = "txtWordCount"
        Me.txtWordCount.Size = New System.Drawing.Size(129, 21)
        Me.txtWordCount.TabIndex = 1
        '
        'Panel6
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel6, 2)
        Me.Panel6.Controls.Add(Me.txtCumulativeAmount)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(256, 145)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel6.Size = New System.Drawing.Size(160, 35)
        Me.Panel6.TabIndex = 6
        '
        'txtCumulativeAmount
        '
        Me.txtCumulativeAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCumulativeAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCumulativeAmount.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtCumulativeAmount.Location = New System.Drawing.Point(3, 7)
        Me.txtCumulativeAmount.MaxByteLength = CType(10UI, UInteger)
        Me.txtCumulativeAmount.Multiline = True
        Me.txtCumulativeAmount.Name = "txtCumulativeAmount"
        Me.txtCumulativeAmount.Size = New System.Drawing.Size(154, 21)
        Me.txtCumulativeAmount.TabIndex = 1
        '
        'Panel5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Controls.Add(Me.txtRevision)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(256, 109)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel5.Size = New System.Drawing.Size(160, 35)
        Me.Panel5.TabIndex = 4
        '
        'txtRevision
        '
        Me.txtRevision.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRevision.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRevision.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtRevision.Location = New System.Drawing.Point(3, 7)
        Me.txtRevision.MaxByteLength = CType(10UI, UInteger)
        Me.txtRevision.Multiline = True
        Me.txtRevision.Name = "txtRevision"
        Me.txtRevision.Size = New System.Drawing.Size(154, 21)
        Me.txtRevision.TabIndex = 1
        '
        'Panel4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel4, 2)
        Me.Panel4.Controls.Add(Me.txtDistributionUnit)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(256, 73)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel4.Size = New System.Drawing.Size(160, 35)
        Me.Panel4.TabIndex = 2
        '
        'txtDistributionUnit
        '
        Me.txtDistributionUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDistributionUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDistributionUnit.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtDistributionUnit.Location = New System.Drawing.Point(3, 7)
        Me.txtDistributionUnit.MaxByteLength = CType(10UI, UInteger)
        Me.txtDistributionUnit.Multiline = True
        Me.txtDistributionUnit.Name = "txtDistributionUnit"
        Me.txtDistributionUnit.Size = New System.Drawing.Size(154, 21)
        Me.txtDistributionUnit.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(51, 71)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "项目名称"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 73)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label3, 3)
        Me.Label3.Size = New System.Drawing.Size(116, 107)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "项目版权"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label5, 3)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 253)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 35)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "主题词"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(1, 289)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label8, 2)
        Me.Label8.Size = New System.Drawing.Size(83, 71)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "学科分类名称"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label9, 4)
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(1, 361)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(146, 35)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "所属国民经济行业"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label10, 4)
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(1, 397)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(146, 35)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "所属科学技术领域"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label11, 4)
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(1, 433)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(146, 35)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "任务来源"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label16, 2)
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(417, 73)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(145, 35)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "字数"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label17, 2)
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(417, 109)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 35)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "累计印次"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label18, 2)
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(417, 145)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(145, 35)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "累计发行量"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(486, 289)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 35)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "代码"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.Location = New System.Drawing.Point(486, 325)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 35)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "代码"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label23, 10)
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(1, 469)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(697, 20)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "具体计划、基金名称和编号：（限300字）"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.lblSubjectCode1)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(563, 289)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel16.Size = New System.Drawing.Size(135, 35)
        Me.Panel16.TabIndex = 49
        '
        'lblSubjectCode1
        '
        Me.lblSubjectCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblSubjectCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSubjectCode1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubjectCode1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.lblSubjectCode1.Location = New System.Drawing.Point(3, 7)
        Me.lblSubjectCode1.MaxByteLength = CType(0UI, UInteger)
        Me.lblSubjectCode1.Multiline = True
        Me.lblSubjectCode1.Name = "lblSubjectCode1"
        Me.lblSubjectCode1.ReadOnly = True
        Me.lblSubjectCode1.Size = New System.Drawing.Size(129, 21)
        Me.lblSubjectCode1.TabIndex = 2
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.lblSubjectCode2)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(563, 325)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel17.Size = New System.Drawing.Size(135, 35)
        Me.Panel17.TabIndex = 50
        '
        'lblSubjectCode2
        '
        Me.lblSubjectCode2.BackColor = System.Drawing.SystemColors.Window
        Me.lblSubjectCode2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblSubjectCode2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubjectCode2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.lblSubjectCode2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSubjectCode2.Location = New System.Drawing.Point(3, 7)
        Me.lblSubjectCode2.MaxByteLength = CType(0UI, UInteger)
        Me.lblSubjectCode2.Multiline = True
        Me.lblSubjectCode2.Name = "lblSubjectCode2"
        Me.lblSubjectCode2.ReadOnly = True
        Me.lblSubjectCode2.Size = New System.Drawing.Size(129, 21)
        Me.lblSubjectCode2.TabIndex = 2
        '
        'Label24
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label24, 3)
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label24.Location = New System.Drawing.Point(1, 181)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 35)
        Me.Label24.TabIndex = 51
        Me.Label24.Text = "推荐号"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 3)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 217)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 35)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "推荐单位"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(256, 181)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 35)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "成果登记号"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(256, 217)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 35)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "学科评审组"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel26, 4)
        Me.Panel26.Controls.Add(Me.lblReviewGroupCode)
        Me.Panel26.Controls.Add(Me.txtReviewGroup)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(352, 217)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel26.Size = New System.Drawing.Size(346, 35)
        Me.Panel26.TabIndex = 12
        '
        'lblReviewGroupCode
        '
        Me.lblReviewGroupCode.Location = New System.Drawing.Point(301, 7)
        Me.lblReviewGroupCode.Name = "lblReviewGroupCode"
        Me.lblReviewGroupCode.Size = New System.Drawing.Size(40, 21)
        Me.lblReviewGroupCode.TabIndex = 4
        Me.lblReviewGroupCode.Visible = False
        '
        'txtReviewGroup
        '
        Me.txtReviewGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtReviewGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReviewGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReviewGroup.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtReviewGroup.Location = New System.Drawing.Point(3, 7)
        Me.txtReviewGroup.MaxByteLength = CType(0UI, UInteger)
        Me.txtReviewGroup.Multiline = True
        Me.txtReviewGroup.Name = "txtReviewGroup"
        Me.txtReviewGroup.ReadOnly = True
        Me.txtReviewGroup.Size = New System.Drawing.Size(340, 21)
        Me.txtReviewGroup.TabIndex = 2
        Me.txtReviewGroup.Tag = "reviewGroup"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(85, 325)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 35)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(85, 289)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 35)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 35)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "英文名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label28, 2)
        Me.Label28.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(53, 1)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 35)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "中文名"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label14, 3)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(1, 614)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 35)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "项目起止时间"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel21
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel21, 4)
        Me.Panel21.Controls.Add(Me.Label6)
        Me.Panel21.Controls.Add(Me.txtStartTime)
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel21.Location = New System.Drawing.Point(118, 614)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel21.Size = New System.Drawing.Size(298, 35)
        Me.Panel21.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(10, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 21)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "开始"
        '
        'txtStartTime
        '
        Me.txtStartTime.BackColor = System.Drawing.SystemColors.Window
        Me.txtStartTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStartTime.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtStartTime.Location = New System.Drawing.Point(58, 7)
        Me.txtStartTime.MaxByteLength = CType(10UI, UInteger)
        Me.txtStartTime.Multiline = True
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.Size = New System.Drawing.Size(237, 21)
        Me.txtStartTime.TabIndex = 2
        '
        'Panel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 7)
        Me.Panel2.Controls.Add(Me.txtChineseName)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(118, 1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel2.Size = New System.Drawing.Size(580, 35)
        Me.Panel2.TabIndex = 0
        '
        'txtChineseName
        '
        Me.txtChineseName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtChineseName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtChineseName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtChineseName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtChineseName.Location = New System.Drawing.Point(3, 7)
        Me.txtChineseName.MaxByteLength = CType(60UI, UInteger)
        Me.txtChineseName.Multiline = True
        Me.txtChineseName.Name = "txtChineseName"
        Me.txtChineseName.Size = New System.Drawing.Size(574, 21)
        Me.txtChineseName.TabIndex = 0
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 7)
        Me.Panel3.Controls.Add(Me.txtEnglishName)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(118, 37)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel3.Size = New System.Drawing.Size(580, 35)
        Me.Panel3.TabIndex = 1
        '
        'txtEnglishName
        '
        Me.txtEnglishName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtEnglishName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEnglishName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtEnglishName.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtEnglishName.Location = New System.Drawing.Point(3, 7)
        Me.txtEnglishName.MaxByteLength = CType(200UI, UInteger)
        Me.txtEnglishName.Multiline = True
        Me.txtEnglishName.Name = "txtEnglishName"
        Me.txtEnglishName.Size = New System.Drawing.Size(574, 21)
        Me.txtEnglishName.TabIndex = 1
        '
        'Label12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label12, 2)
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(118, 73)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(137, 35)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "出版发行单位"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label13, 2)
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(118, 109)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(137, 35)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "版次"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label15, 2)
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(118, 145)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(137, 35)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "各版累计印数"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel10, 2)
        Me.Panel10.Controls.Add(Me.txtRecNo)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(118, 181)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel10.Size = New System.Drawing.Size(137, 35)
        Me.Panel10.TabIndex = 8
        '
        'txtRecNo
        '
        Me.txtRecNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecNo.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtRecNo.Location = New System.Drawing.Point(3, 7)
        Me.txtRecNo.MaxByteLength = CType(20UI, UInteger)
        Me.txtRecNo.Multiline = True
        Me.txtRecNo.Name = "txtRecNo"
        Me.txtRecNo.Size = New System.Drawing.Size(131, 21)
        Me.txtRecNo.TabIndex = 2
        '
        'Panel12
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel12, 2)
        Me.Panel12.Controls.Add(Me.lblRecUnitCode)
        Me.Panel12.Controls.Add(Me.txtRecUnit)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(118, 217)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel12.Size = New System.Drawing.Size(137, 35)
        Me.Panel12.TabIndex = 11
        '
        'lblRecUnitCode
        '
        Me.lblRecUnitCode.Location = New System.Drawing.Point(91, 7)
        Me.lblRecUnitCode.Name = "lblRecUnitCode"
        Me.lblRecUnitCode.Size = New System.Drawing.Size(40, 21)
        Me.lblRecUnitCode.TabIndex = 3
        Me.lblRecUnitCode.Visible = False
        '
        'txtRecUnit
        '
        Me.txtRecUnit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRecUnit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecUnit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRecUnit.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtRecUnit.Location = New System.Drawing.Point(3, 7)
        Me.txtRecUnit.MaxByteLength = CType(0UI, UInteger)
        Me.txtRecUnit.Multiline = True
        Me.txtRecUnit.Name = "txtRecUnit"
        Me.txtRecUnit.ReadOnly = True
        Me.txtRecUnit.Size = New System.Drawing.Size(131, 21)
        Me.txtRecUnit.TabIndex = 2
        Me.txtRecUnit.Tag = "recUnit"
        '
        'Panel23
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel23, 3)
        Me.Panel23.Controls.Add(Me.Label7)
        Me.Panel23.Controls.Add(Me.txtComplete)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel23.Location = New System.Drawing.Point(417, 614)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel23.Size = New System.Drawing.Size(281, 35)
        Me.Panel23.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Label7.Location = New System.Drawing.Point(12, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 21)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "完成"
        '
        'txtComplete
        '
        Me.txtComplete.BackColor = System.Drawing.SystemColors.Window
        Me.txtComplete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtComplete.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtComplete.Location = New System.Drawing.Point(60, 7)
        Me.txtComplete.MaxByteLength = CType(10UI, UInteger)
        Me.txtComplete.Multiline = True
        Me.txtComplete.Name = "txtComplete"
        Me.txtComplete.Size = New System.Drawing.Size(215, 21)
        Me.txtComplete.TabIndex = 2
        '
        'Panel13
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel13, 7)
        Me.Panel13.Controls.Add(Me.txtSubHeading)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(118, 253)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel13.Size = New System.Drawing.Size(580, 35)
        Me.Panel13.TabIndex = 13
        '
        'txtSubHeading
        '
        Me.txtSubHeading.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubHeading.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubHeading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubHeading.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSubHeading.Location = New System.Drawing.Point(3, 7)
        Me.txtSubHeading.MaxByteLength = CType(70UI, UInteger)
        Me.txtSubHeading.Multiline = True
        Me.txtSubHeading.Name = "txtSubHeading"
        Me.txtSubHeading.Size = New System.Drawing.Size(574, 21)
        Me.txtSubHeading.TabIndex = 2
        '
        'Panel14
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel14, 5)
        Me.Panel14.Controls.Add(Me.txtSubject1)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(118, 289)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel14.Size = New System.Drawing.Size(367, 35)
        Me.Panel14.TabIndex = 14
        '
        'txtSubject1
        '
        Me.txtSubject1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSubject1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSubject1.Location = New System.Drawing.Point(3, 7)
        Me.txtSubject1.MaxByteLength = CType(0UI, UInteger)
        Me.txtSubject1.Multiline = True
        Me.txtSubject1.Name = "txtSubject1"
        Me.txtSubject1.ReadOnly = True
        Me.txtSubject1.Size = New System.Drawing.Size(361, 21)
        Me.txtSubject1.TabIndex = 2
        Me.txtSubject1.Tag = "subject"
        '
        'Panel15
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel15, 5)
        Me.Panel15.Controls.Add(Me.txtSubject2)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(118, 325)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel15.Size = New System.Drawing.Size(367, 35)
        Me.Panel15.TabIndex = 15
        '
        'txtSubject2
        '
        Me.txtSubject2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSubject2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubject2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubject2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.txtSubject2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSubject2.Location = New System.Drawing.Point(3, 7)
        Me.txtSubject2.MaxByteLength = CType(0UI, UInteger)
        Me.txtSubject2.Multiline = True
        Me.txtSubject2.Name = "txtSubject2"
        Me.txtSubject2.ReadOnly = True
        Me.txtSubject2.Size = New System.Drawing.Size(361, 21)
        Me.txtSubject2.TabIndex = 2
        Me.txtSubject2.Tag = "subject"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(486, 181)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 35)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "奖励类别"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.lblAwardClsCode)
        Me.Panel11.Controls.Add(Me.txtAwardCls)
        Me.Panel11.Location = New System.Drawing.Point(563, 181)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.Panel11.Size = New System.Drawing.Size(133, 35)
        Me.Panel11.TabIndex = 10
        '
        'lblAwardClsCode
        '
        Me.lblAwardClsCode.Location = New System.Drawing.Point(97, 7)
        Me.lblAwardClsCode.Name = "lblAwardClsCode"
        Me.lblAwardClsCode.Size = New System.Drawing.Size(29, 23)
        Me.lblAwardClsCode.TabIndex = 1
        Me.lblAwardClsCode.Visible = False
        '
        'txtAwardCls
        '
        Me.txtAwardCls.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAwardCls.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAwardCls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAwardCls.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtAwardCls.Location = New System.Drawing.Point(3, 7)
        Me.txtAwardCls.MaxByteLength = CType(0UI, UInteger)
        Me.txtAwardCls.Multiline = True
        Me.txtAwardCls.Name = "txtAwardCls"
        Me.txtAwardCls.ReadOnly = True
        Me.txtAwardCls.Size = New System.Drawing.Size(127, 21)
        Me.txtAwardCls.TabIndex = 0
        Me.txtAwardCls.Tag = "awardCls"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(297, 676)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 12)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Label26"
        Me.Label26.Visible = False
        '
        'UcUcHighTechnologyProgressBaseInfo_popular
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UcUcHighTechnologyProgressBaseInfo_popular"
        Me.Size = New System.Drawing.Size(729, 576)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txtChineseName As TextBoxEx
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtResultsNo As TextBoxEx
    Friend WithEvents txtComplete As TextBoxEx
    Friend WithEvents txtStartTime As TextBoxEx
    Friend WithEvents txtSource As TextBoxEx
    Friend WithEvents txtTechnicalField As TextBoxEx
    Friend WithEvents txtIndustry As TextBoxEx
    Friend WithEvents txtSubject2 As TextBoxEx
    Friend WithEvents txtSubject1 As TextBoxEx
    Friend WithEvents txtSubHeading As TextBoxEx
    Friend WithEvents txtRecUnit As TextBoxEx
    Friend WithEvents txtRecNo As TextBoxEx
    Friend WithEvents txtIssueVolume As TextBoxEx
    Friend WithEvents txtCumulativeImpression As TextBoxEx
    Friend WithEvents txtWordCount As TextBoxEx
    Friend WithEvents txtCumulativeAmount As TextBoxEx
    Friend WithEvents txtRevision As TextBoxEx
    Friend WithEvents txtDistributionUnit As TextBoxEx
    Friend WithEvents txtEnglishName As TextBoxEx
    Friend WithEvents lblSubjectCode1 As TextBoxEx
    Friend WithEvents lblSubjectCode2 As TextBoxEx
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents txtReviewGroup As TextBoxEx
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPlanAndFundName As TextBoxEx
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSourceCode As System.Windows.Forms.Label
    Friend WithEvents lblIndustryCode As System.Windows.Forms.Label
    Friend WithEvents lblReviewGroupCode As System.Windows.Forms.Label
    Friend WithEvents lblRecUnitCode As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblAwardClsCode As System.Windows.Forms.Label
    Friend WithEvents txtAwardCls As TextBoxEx

End Class

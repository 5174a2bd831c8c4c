<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMXSC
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMXSC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnMX = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtGRBM = New System.Windows.Forms.TextBox()
        Me.txtZT = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grbMX = New System.Windows.Forms.GroupBox()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnUser = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRYCS = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnQX = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tsbSX = New System.Windows.Forms.Button()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnAll = New System.Windows.Forms.Button()
        Me.btnSC = New System.Windows.Forms.Button()
        Me.txtSum = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pgbJD = New System.Windows.Forms.ProgressBar()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dgvBR = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnCSH = New System.Windows.Forms.Button()
        Me.btnXMDZ = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.grbMX.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvBR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMX
        '
        Me.btnMX.Location = New System.Drawing.Point(344, 6)
        Me.btnMX.Name = "btnMX"
        Me.btnMX.Size = New System.Drawing.Size(75, 23)
        Me.btnMX.TabIndex = 26
        Me.btnMX.Text = "查询明细"
        Me.btnMX.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(934, 39)
        Me.Panel1.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(400, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 19)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "病人费用上传"
        '
        'txtGRBM
        '
        Me.txtGRBM.Location = New System.Drawing.Point(204, 7)
        Me.txtGRBM.Name = "txtGRBM"
        Me.txtGRBM.Size = New System.Drawing.Size(134, 21)
        Me.txtGRBM.TabIndex = 67
        '
        'txtZT
        '
        Me.txtZT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtZT.Location = New System.Drawing.Point(10, 96)
        Me.txtZT.Multiline = True
        Me.txtZT.Name = "txtZT"
        Me.txtZT.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtZT.Size = New System.Drawing.Size(652, 38)
        Me.txtZT.TabIndex = 25
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.grbMX)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.pgbJD)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(262, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(672, 450)
        Me.Panel3.TabIndex = 18
        '
        'grbMX
        '
        Me.grbMX.Controls.Add(Me.dgvInfo)
        Me.grbMX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbMX.Location = New System.Drawing.Point(0, 0)
        Me.grbMX.Name = "grbMX"
        Me.grbMX.Size = New System.Drawing.Size(672, 293)
        Me.grbMX.TabIndex = 63
        Me.grbMX.TabStop = False
        Me.grbMX.Text = "费用明细"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInfo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.状态})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInfo.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(3, 17)
        Me.dgvInfo.Name = "dgvInfo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvInfo.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(666, 273)
        Me.dgvInfo.TabIndex = 56
        '
        '状态
        '
        Me.状态.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.状态.Frozen = True
        Me.状态.HeaderText = "状态"
        Me.状态.Name = "状态"
        Me.状态.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.状态.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnXMDZ)
        Me.Panel4.Controls.Add(Me.btnCSH)
        Me.Panel4.Controls.Add(Me.btnUser)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.txtRYCS)
        Me.Panel4.Controls.Add(Me.btnCancel)
        Me.Panel4.Controls.Add(Me.btnQX)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.txtGRBM)
        Me.Panel4.Controls.Add(Me.btnMX)
        Me.Panel4.Controls.Add(Me.txtZT)
        Me.Panel4.Controls.Add(Me.btnClose)
        Me.Panel4.Controls.Add(Me.tsbSX)
        Me.Panel4.Controls.Add(Me.txtZYH)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.btnDel)
        Me.Panel4.Controls.Add(Me.btnAll)
        Me.Panel4.Controls.Add(Me.btnSC)
        Me.Panel4.Controls.Add(Me.txtSum)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 293)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(672, 140)
        Me.Panel4.TabIndex = 11
        '
        'btnUser
        '
        Me.btnUser.Location = New System.Drawing.Point(506, 64)
        Me.btnUser.Name = "btnUser"
        Me.btnUser.Size = New System.Drawing.Size(75, 23)
        Me.btnUser.TabIndex = 75
        Me.btnUser.Text = "帐号检测"
        Me.btnUser.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "入院次数"
        '
        'txtRYCS
        '
        Me.txtRYCS.Location = New System.Drawing.Point(204, 36)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(134, 21)
        Me.txtRYCS.TabIndex = 73
        Me.txtRYCS.Text = "1"
        Me.txtRYCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(506, 35)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 72
        Me.btnCancel.Text = "取消重置"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnQX
        '
        Me.btnQX.Location = New System.Drawing.Point(587, 35)
        Me.btnQX.Name = "btnQX"
        Me.btnQX.Size = New System.Drawing.Size(75, 23)
        Me.btnQX.TabIndex = 71
        Me.btnQX.Text = "取消一条"
        Me.btnQX.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(145, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "个人编码"
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(587, 6)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tsbSX
        '
        Me.tsbSX.Location = New System.Drawing.Point(344, 35)
        Me.tsbSX.Name = "tsbSX"
        Me.tsbSX.Size = New System.Drawing.Size(75, 23)
        Me.tsbSX.TabIndex = 19
        Me.tsbSX.Text = "刷新病人"
        Me.tsbSX.UseVisualStyleBackColor = True
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(53, 36)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(86, 21)
        Me.txtZYH.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "住院号"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(506, 6)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(75, 23)
        Me.btnDel.TabIndex = 15
        Me.btnDel.Text = "删除一条"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(425, 35)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(75, 23)
        Me.btnAll.TabIndex = 12
        Me.btnAll.Text = "重置标志"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'btnSC
        '
        Me.btnSC.Location = New System.Drawing.Point(425, 6)
        Me.btnSC.Name = "btnSC"
        Me.btnSC.Size = New System.Drawing.Size(75, 23)
        Me.btnSC.TabIndex = 11
        Me.btnSC.Text = "明细上报"
        Me.btnSC.UseVisualStyleBackColor = True
        '
        'txtSum
        '
        Me.txtSum.Location = New System.Drawing.Point(53, 7)
        Me.txtSum.Name = "txtSum"
        Me.txtSum.Size = New System.Drawing.Size(86, 21)
        Me.txtSum.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "合计"
        '
        'pgbJD
        '
        Me.pgbJD.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pgbJD.Location = New System.Drawing.Point(0, 433)
        Me.pgbJD.Name = "pgbJD"
        Me.pgbJD.Size = New System.Drawing.Size(672, 17)
        Me.pgbJD.TabIndex = 8
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(259, 39)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 450)
        Me.Splitter1.TabIndex = 17
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dgvBR)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(259, 450)
        Me.Panel2.TabIndex = 16
        '
        'dgvBR
        '
        Me.dgvBR.AllowUserToAddRows = False
        Me.dgvBR.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvBR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBR.Location = New System.Drawing.Point(0, 21)
        Me.dgvBR.Name = "dgvBR"
        Me.dgvBR.ReadOnly = True
        Me.dgvBR.RowTemplate.Height = 23
        Me.dgvBR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvBR.Size = New System.Drawing.Size(259, 429)
        Me.dgvBR.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(259, 21)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = "病人信息"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCSH
        '
        Me.btnCSH.Location = New System.Drawing.Point(425, 64)
        Me.btnCSH.Name = "btnCSH"
        Me.btnCSH.Size = New System.Drawing.Size(75, 23)
        Me.btnCSH.TabIndex = 76
        Me.btnCSH.Text = "初始化"
        Me.btnCSH.UseVisualStyleBackColor = True
        '
        'btnXMDZ
        '
        Me.btnXMDZ.Location = New System.Drawing.Point(344, 64)
        Me.btnXMDZ.Name = "btnXMDZ"
        Me.btnXMDZ.Size = New System.Drawing.Size(75, 23)
        Me.btnXMDZ.TabIndex = 77
        Me.btnXMDZ.Text = "项目对照"
        Me.btnXMDZ.UseVisualStyleBackColor = True
        '
        'FrmMXSC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 489)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMXSC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "明细上传"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.grbMX.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvBR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnMX As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtGRBM As System.Windows.Forms.TextBox
    Friend WithEvents txtZT As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tsbSX As System.Windows.Forms.Button
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents btnSC As System.Windows.Forms.Button
    Friend WithEvents txtSum As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgvBR As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grbMX As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents pgbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents btnQX As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRYCS As System.Windows.Forms.TextBox
    Friend WithEvents btnUser As System.Windows.Forms.Button
    Friend WithEvents btnCSH As System.Windows.Forms.Button
    Friend WithEvents btnXMDZ As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLY_MZBX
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLY_MZBX))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.rdbWK = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtJE = New System.Windows.Forms.TextBox()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnGZKK = New System.Windows.Forms.Button()
        Me.grbWK = New System.Windows.Forms.GroupBox()
        Me.rdbSFZH = New System.Windows.Forms.RadioButton()
        Me.rdbGRBH = New System.Windows.Forms.RadioButton()
        Me.txtSFZH = New System.Windows.Forms.TextBox()
        Me.chkZSPT = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tsbJD = New System.Windows.Forms.ProgressBar()
        Me.txtGRBH = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRYLB = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboYLLB = New System.Windows.Forms.ComboBox()
        Me.btnQD = New System.Windows.Forms.Button()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.btnMXCX = New System.Windows.Forms.Button()
        Me.chkZHZF = New System.Windows.Forms.CheckBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtYLZL = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtXJ = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtZH = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtJZJ = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTC = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtGWY = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtZJE = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdbYK = New System.Windows.Forms.RadioButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnJSCX = New System.Windows.Forms.Button()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.btnDJCX = New System.Windows.Forms.Button()
        Me.btnYJS = New System.Windows.Forms.Button()
        Me.btnJS = New System.Windows.Forms.Button()
        Me.btnMX = New System.Windows.Forms.Button()
        Me.btnDJ = New System.Windows.Forms.Button()
        Me.txtLSH = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ctmInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsbDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtYBXM = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtZHYE = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.txtXB = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboCYYY = New System.Windows.Forms.ComboBox()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.txtFPH = New System.Windows.Forms.TextBox()
        Me.txtYSXM = New System.Windows.Forms.TextBox()
        Me.txtYSDM = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.grbWK.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctmInfo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdbWK
        '
        Me.rdbWK.AutoSize = True
        Me.rdbWK.Checked = True
        Me.rdbWK.Location = New System.Drawing.Point(65, 22)
        Me.rdbWK.Name = "rdbWK"
        Me.rdbWK.Size = New System.Drawing.Size(53, 18)
        Me.rdbWK.TabIndex = 53
        Me.rdbWK.TabStop = True
        Me.rdbWK.Text = "无卡"
        Me.rdbWK.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "本单金额"
        '
        'txtJE
        '
        Me.txtJE.Location = New System.Drawing.Point(75, 19)
        Me.txtJE.Name = "txtJE"
        Me.txtJE.Size = New System.Drawing.Size(64, 23)
        Me.txtJE.TabIndex = 2
        Me.txtJE.Text = "0"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(192, 11)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(84, 23)
        Me.btnCX.TabIndex = 1
        Me.btnCX.Text = "查询(&S)"
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "总金额"
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(576, 68)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(390, 167)
        Me.dgvJB.TabIndex = 56
        Me.dgvJB.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnGZKK)
        Me.Panel2.Controls.Add(Me.grbWK)
        Me.Panel2.Controls.Add(Me.chkZSPT)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.btnQD)
        Me.Panel2.Controls.Add(Me.txtOut)
        Me.Panel2.Controls.Add(Me.btnMXCX)
        Me.Panel2.Controls.Add(Me.chkZHZF)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnJSCX)
        Me.Panel2.Controls.Add(Me.btnRead)
        Me.Panel2.Controls.Add(Me.btnDJCX)
        Me.Panel2.Controls.Add(Me.btnYJS)
        Me.Panel2.Controls.Add(Me.btnJS)
        Me.Panel2.Controls.Add(Me.btnMX)
        Me.Panel2.Controls.Add(Me.btnDJ)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 314)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1027, 190)
        Me.Panel2.TabIndex = 57
        '
        'btnGZKK
        '
        Me.btnGZKK.Location = New System.Drawing.Point(512, 152)
        Me.btnGZKK.Name = "btnGZKK"
        Me.btnGZKK.Size = New System.Drawing.Size(84, 23)
        Me.btnGZKK.TabIndex = 76
        Me.btnGZKK.Text = "个帐扣款"
        Me.btnGZKK.UseVisualStyleBackColor = True
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.rdbSFZH)
        Me.grbWK.Controls.Add(Me.rdbGRBH)
        Me.grbWK.Controls.Add(Me.txtSFZH)
        Me.grbWK.Location = New System.Drawing.Point(153, 66)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(338, 51)
        Me.grbWK.TabIndex = 75
        Me.grbWK.TabStop = False
        '
        'rdbSFZH
        '
        Me.rdbSFZH.AutoSize = True
        Me.rdbSFZH.Checked = True
        Me.rdbSFZH.Location = New System.Drawing.Point(95, 22)
        Me.rdbSFZH.Name = "rdbSFZH"
        Me.rdbSFZH.Size = New System.Drawing.Size(81, 18)
        Me.rdbSFZH.TabIndex = 69
        Me.rdbSFZH.TabStop = True
        Me.rdbSFZH.Text = "身份证号"
        Me.rdbSFZH.UseVisualStyleBackColor = True
        '
        'rdbGRBH
        '
        Me.rdbGRBH.AutoSize = True
        Me.rdbGRBH.Location = New System.Drawing.Point(8, 22)
        Me.rdbGRBH.Name = "rdbGRBH"
        Me.rdbGRBH.Size = New System.Drawing.Size(81, 18)
        Me.rdbGRBH.TabIndex = 68
        Me.rdbGRBH.Text = "个人编号"
        Me.rdbGRBH.UseVisualStyleBackColor = True
        '
        'txtSFZH
        '
        Me.txtSFZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSFZH.Location = New System.Drawing.Point(182, 20)
        Me.txtSFZH.Name = "txtSFZH"
        Me.txtSFZH.Size = New System.Drawing.Size(151, 23)
        Me.txtSFZH.TabIndex = 67
        '
        'chkZSPT
        '
        Me.chkZSPT.AutoSize = True
        Me.chkZSPT.Location = New System.Drawing.Point(14, 155)
        Me.chkZSPT.Name = "chkZSPT"
        Me.chkZSPT.Size = New System.Drawing.Size(82, 18)
        Me.chkZSPT.TabIndex = 74
        Me.chkZSPT.Text = "转省平台"
        Me.chkZSPT.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.tsbJD)
        Me.Panel3.Controls.Add(Me.txtGRBH)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.txtRYLB)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.cboYLLB)
        Me.Panel3.Location = New System.Drawing.Point(497, 73)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(518, 44)
        Me.Panel3.TabIndex = 73
        '
        'tsbJD
        '
        Me.tsbJD.Location = New System.Drawing.Point(455, 12)
        Me.tsbJD.Name = "tsbJD"
        Me.tsbJD.Size = New System.Drawing.Size(60, 23)
        Me.tsbJD.TabIndex = 77
        '
        'txtGRBH
        '
        Me.txtGRBH.Location = New System.Drawing.Point(264, 12)
        Me.txtGRBH.Name = "txtGRBH"
        Me.txtGRBH.ReadOnly = True
        Me.txtGRBH.Size = New System.Drawing.Size(137, 23)
        Me.txtGRBH.TabIndex = 76
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(196, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "个人编号"
        '
        'txtRYLB
        '
        Me.txtRYLB.Location = New System.Drawing.Point(407, 12)
        Me.txtRYLB.Name = "txtRYLB"
        Me.txtRYLB.ReadOnly = True
        Me.txtRYLB.Size = New System.Drawing.Size(42, 23)
        Me.txtRYLB.TabIndex = 59
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "医疗类别"
        '
        'cboYLLB
        '
        Me.cboYLLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLLB.FormattingEnabled = True
        Me.cboYLLB.Items.AddRange(New Object() {"11-普通门诊", "12-急诊抢救", "13-门诊慢性病", "14-药店购药", "16-转省内门诊大病", "17-转省外门诊大病", "18-特殊疾病门诊", "29-无责任人意外伤害", "99-所有类别"})
        Me.cboYLLB.Location = New System.Drawing.Point(72, 12)
        Me.cboYLLB.Name = "cboYLLB"
        Me.cboYLLB.Size = New System.Drawing.Size(121, 22)
        Me.cboYLLB.TabIndex = 16
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(602, 152)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(84, 23)
        Me.btnQD.TabIndex = 67
        Me.btnQD.Text = "签到"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(696, 123)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(321, 58)
        Me.txtOut.TabIndex = 66
        '
        'btnMXCX
        '
        Me.btnMXCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMXCX.Location = New System.Drawing.Point(332, 152)
        Me.btnMXCX.Name = "btnMXCX"
        Me.btnMXCX.Size = New System.Drawing.Size(84, 23)
        Me.btnMXCX.TabIndex = 63
        Me.btnMXCX.Text = "明细撤消"
        Me.btnMXCX.UseVisualStyleBackColor = True
        '
        'chkZHZF
        '
        Me.chkZHZF.AutoSize = True
        Me.chkZHZF.Location = New System.Drawing.Point(14, 126)
        Me.chkZHZF.Name = "chkZHZF"
        Me.chkZHZF.Size = New System.Drawing.Size(82, 18)
        Me.chkZHZF.TabIndex = 62
        Me.chkZHZF.Text = "帐户支付"
        Me.chkZHZF.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(512, 123)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(84, 23)
        Me.btnPrint.TabIndex = 61
        Me.btnPrint.Text = "结算单"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtYLZL)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtXJ)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtZH)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtJZJ)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtTC)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtGWY)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtJE)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtZJE)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1008, 51)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "结算"
        '
        'txtYLZL
        '
        Me.txtYLZL.Location = New System.Drawing.Point(715, 19)
        Me.txtYLZL.Name = "txtYLZL"
        Me.txtYLZL.Size = New System.Drawing.Size(64, 23)
        Me.txtYLZL.TabIndex = 13
        Me.txtYLZL.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(646, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 14)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "乙类自理"
        '
        'txtXJ
        '
        Me.txtXJ.Location = New System.Drawing.Point(937, 19)
        Me.txtXJ.Name = "txtXJ"
        Me.txtXJ.Size = New System.Drawing.Size(64, 23)
        Me.txtXJ.TabIndex = 11
        Me.txtXJ.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(896, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "现金"
        '
        'txtZH
        '
        Me.txtZH.Location = New System.Drawing.Point(826, 19)
        Me.txtZH.Name = "txtZH"
        Me.txtZH.Size = New System.Drawing.Size(64, 23)
        Me.txtZH.TabIndex = 9
        Me.txtZH.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(785, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 14)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "帐户"
        '
        'txtJZJ
        '
        Me.txtJZJ.Location = New System.Drawing.Point(576, 19)
        Me.txtJZJ.Name = "txtJZJ"
        Me.txtJZJ.Size = New System.Drawing.Size(64, 23)
        Me.txtJZJ.TabIndex = 7
        Me.txtJZJ.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(521, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 14)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "救助金"
        '
        'txtTC
        '
        Me.txtTC.Location = New System.Drawing.Point(451, 19)
        Me.txtTC.Name = "txtTC"
        Me.txtTC.Size = New System.Drawing.Size(64, 23)
        Me.txtTC.TabIndex = 5
        Me.txtTC.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(410, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 14)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "统筹"
        '
        'txtGWY
        '
        Me.txtGWY.Location = New System.Drawing.Point(353, 19)
        Me.txtGWY.Name = "txtGWY"
        Me.txtGWY.Size = New System.Drawing.Size(51, 23)
        Me.txtGWY.TabIndex = 3
        Me.txtGWY.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(270, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 14)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "公务员补助"
        '
        'txtZJE
        '
        Me.txtZJE.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtZJE.ForeColor = System.Drawing.Color.Red
        Me.txtZJE.Location = New System.Drawing.Point(200, 19)
        Me.txtZJE.Name = "txtZJE"
        Me.txtZJE.Size = New System.Drawing.Size(64, 23)
        Me.txtZJE.TabIndex = 3
        Me.txtZJE.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbWK)
        Me.GroupBox1.Controls.Add(Me.rdbYK)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(139, 52)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "读卡"
        '
        'rdbYK
        '
        Me.rdbYK.AutoSize = True
        Me.rdbYK.Location = New System.Drawing.Point(6, 22)
        Me.rdbYK.Name = "rdbYK"
        Me.rdbYK.Size = New System.Drawing.Size(53, 18)
        Me.rdbYK.TabIndex = 53
        Me.rdbYK.Text = "有卡"
        Me.rdbYK.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(602, 123)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 23)
        Me.btnClose.TabIndex = 55
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnJSCX
        '
        Me.btnJSCX.Location = New System.Drawing.Point(422, 123)
        Me.btnJSCX.Name = "btnJSCX"
        Me.btnJSCX.Size = New System.Drawing.Size(84, 23)
        Me.btnJSCX.TabIndex = 31
        Me.btnJSCX.Text = "结算撤消"
        Me.btnJSCX.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(153, 123)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(84, 23)
        Me.btnRead.TabIndex = 14
        Me.btnRead.Text = "读卡(&R)"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnDJCX
        '
        Me.btnDJCX.Location = New System.Drawing.Point(422, 152)
        Me.btnDJCX.Name = "btnDJCX"
        Me.btnDJCX.Size = New System.Drawing.Size(84, 23)
        Me.btnDJCX.TabIndex = 27
        Me.btnDJCX.Text = "登记撤消"
        Me.btnDJCX.UseVisualStyleBackColor = True
        '
        'btnYJS
        '
        Me.btnYJS.Image = CType(resources.GetObject("btnYJS.Image"), System.Drawing.Image)
        Me.btnYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYJS.Location = New System.Drawing.Point(332, 123)
        Me.btnYJS.Name = "btnYJS"
        Me.btnYJS.Size = New System.Drawing.Size(84, 23)
        Me.btnYJS.TabIndex = 54
        Me.btnYJS.Text = "预结算"
        Me.btnYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYJS.UseVisualStyleBackColor = True
        '
        'btnJS
        '
        Me.btnJS.Image = CType(resources.GetObject("btnJS.Image"), System.Drawing.Image)
        Me.btnJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJS.Location = New System.Drawing.Point(242, 123)
        Me.btnJS.Name = "btnJS"
        Me.btnJS.Size = New System.Drawing.Size(84, 23)
        Me.btnJS.TabIndex = 29
        Me.btnJS.Text = "确定(&O)"
        Me.btnJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJS.UseVisualStyleBackColor = True
        '
        'btnMX
        '
        Me.btnMX.Location = New System.Drawing.Point(242, 152)
        Me.btnMX.Name = "btnMX"
        Me.btnMX.Size = New System.Drawing.Size(84, 23)
        Me.btnMX.TabIndex = 26
        Me.btnMX.Text = "明细上报"
        Me.btnMX.UseVisualStyleBackColor = True
        '
        'btnDJ
        '
        Me.btnDJ.Location = New System.Drawing.Point(153, 152)
        Me.btnDJ.Name = "btnDJ"
        Me.btnDJ.Size = New System.Drawing.Size(84, 23)
        Me.btnDJ.TabIndex = 15
        Me.btnDJ.Text = "登记"
        Me.btnDJ.UseVisualStyleBackColor = True
        '
        'txtLSH
        '
        Me.txtLSH.Location = New System.Drawing.Point(60, 11)
        Me.txtLSH.Name = "txtLSH"
        Me.txtLSH.Size = New System.Drawing.Size(126, 23)
        Me.txtLSH.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(747, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "日期"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "流水号"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(788, 11)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(178, 23)
        Me.dtpDate.TabIndex = 4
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
        Me.dgvInfo.ContextMenuStrip = Me.ctmInfo
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInfo.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(0, 73)
        Me.dgvInfo.Name = "dgvInfo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvInfo.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(1027, 241)
        Me.dgvInfo.TabIndex = 55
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
        'ctmInfo
        '
        Me.ctmInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbDel, Me.tsbClear, Me.ToolStripMenuItem1, Me.tsbClose})
        Me.ctmInfo.Name = "ctmInfo"
        Me.ctmInfo.Size = New System.Drawing.Size(118, 76)
        '
        'tsbDel
        '
        Me.tsbDel.Image = CType(resources.GetObject("tsbDel.Image"), System.Drawing.Image)
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Size = New System.Drawing.Size(117, 22)
        Me.tsbDel.Text = "删除(&D)"
        '
        'tsbClear
        '
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(117, 22)
        Me.tsbClear.Text = "清除(&C)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(114, 6)
        '
        'tsbClose
        '
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(117, 22)
        Me.tsbClose.Text = "关闭"
        '
        'txtYBXM
        '
        Me.txtYBXM.Location = New System.Drawing.Point(357, 11)
        Me.txtYBXM.Name = "txtYBXM"
        Me.txtYBXM.ReadOnly = True
        Me.txtYBXM.Size = New System.Drawing.Size(77, 23)
        Me.txtYBXM.TabIndex = 61
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(288, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 14)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "医保姓名"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(507, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 14)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "帐户余额"
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(576, 39)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.ReadOnly = True
        Me.txtZHYE.Size = New System.Drawing.Size(100, 23)
        Me.txtZHYE.TabIndex = 58
        Me.txtZHYE.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 43)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 14)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "单据号"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.dtpCSRQ)
        Me.Panel1.Controls.Add(Me.txtXB)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.cboCYYY)
        Me.Panel1.Controls.Add(Me.txtYBXM)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtZHYE)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.btnJB)
        Me.Panel1.Controls.Add(Me.txtFPH)
        Me.Panel1.Controls.Add(Me.txtYSXM)
        Me.Panel1.Controls.Add(Me.txtYSDM)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtKS)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtJBMC)
        Me.Panel1.Controls.Add(Me.btnCX)
        Me.Panel1.Controls.Add(Me.txtLSH)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1027, 73)
        Me.Panel1.TabIndex = 54
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCSRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCSRQ.Location = New System.Drawing.Point(682, 39)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(109, 23)
        Me.dtpCSRQ.TabIndex = 133
        '
        'txtXB
        '
        Me.txtXB.Location = New System.Drawing.Point(438, 11)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.Size = New System.Drawing.Size(63, 23)
        Me.txtXB.TabIndex = 132
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(797, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 14)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "出院原因"
        '
        'cboCYYY
        '
        Me.cboCYYY.FormattingEnabled = True
        Me.cboCYYY.Items.AddRange(New Object() {"01-治愈", "02-好转", "03-未愈", "04-死亡(24小时以内)", "05-死亡(24-48小时)", "06-死亡(48小时后)", "99-其它"})
        Me.cboCYYY.Location = New System.Drawing.Point(866, 39)
        Me.cboCYYY.Name = "cboCYYY"
        Me.cboCYYY.Size = New System.Drawing.Size(100, 22)
        Me.cboCYYY.TabIndex = 63
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(717, 11)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 51
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'txtFPH
        '
        Me.txtFPH.Location = New System.Drawing.Point(60, 39)
        Me.txtFPH.Name = "txtFPH"
        Me.txtFPH.Size = New System.Drawing.Size(126, 23)
        Me.txtFPH.TabIndex = 30
        '
        'txtYSXM
        '
        Me.txtYSXM.Location = New System.Drawing.Point(438, 39)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(63, 23)
        Me.txtYSXM.TabIndex = 25
        '
        'txtYSDM
        '
        Me.txtYSDM.Location = New System.Drawing.Point(357, 39)
        Me.txtYSDM.Name = "txtYSDM"
        Me.txtYSDM.Size = New System.Drawing.Size(77, 23)
        Me.txtYSDM.TabIndex = 24
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(316, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 14)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "医生"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(233, 39)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(77, 23)
        Me.txtKS.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(192, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 14)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "科室"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(507, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "疾病诊断"
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(576, 11)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(141, 23)
        Me.txtJBMC.TabIndex = 19
        '
        'FrmLY_MZBX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 504)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmLY_MZBX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医保报销"
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctmInfo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rdbWK As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnMXCX As System.Windows.Forms.Button
    Friend WithEvents chkZHZF As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents txtRYLB As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtXJ As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtZH As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtJZJ As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTC As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtGWY As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtZJE As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbYK As System.Windows.Forms.RadioButton
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnJSCX As System.Windows.Forms.Button
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnDJCX As System.Windows.Forms.Button
    Friend WithEvents btnYJS As System.Windows.Forms.Button
    Friend WithEvents btnJS As System.Windows.Forms.Button
    Friend WithEvents btnMX As System.Windows.Forms.Button
    Friend WithEvents btnDJ As System.Windows.Forms.Button
    Friend WithEvents cboYLLB As System.Windows.Forms.ComboBox
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ctmInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtYBXM As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtZHYE As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents txtFPH As System.Windows.Forms.TextBox
    Friend WithEvents txtYSXM As System.Windows.Forms.TextBox
    Friend WithEvents txtYSDM As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents cboCYYY As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtYLZL As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtXB As System.Windows.Forms.TextBox
    Friend WithEvents txtGRBH As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkZSPT As System.Windows.Forms.CheckBox
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents rdbSFZH As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGRBH As System.Windows.Forms.RadioButton
    Friend WithEvents txtSFZH As System.Windows.Forms.TextBox
    Friend WithEvents tsbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents btnGZKK As System.Windows.Forms.Button

End Class

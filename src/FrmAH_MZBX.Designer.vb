Partial Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAH_MZBX))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.tsbDel = New System.Windows.Forms.ToolStripMenuItem
        Me.txtXB = New System.Windows.Forms.TextBox
        Me.txtZHYE = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tsbClear = New System.Windows.Forms.ToolStripMenuItem
        Me.txtNHXM = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.tsbClose = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ctmInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Label12 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.btnJB = New System.Windows.Forms.Button
        Me.txtFPH = New System.Windows.Forms.TextBox
        Me.txtYSXM = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtKS = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtCZZJ = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtGRZF = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtDBBX = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMZJZ = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtJTYE = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtBCJE = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtTCFY = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtZFY = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJE = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.grbWK = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboBCLX = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cboLYZT = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.cboJZLX = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtJCJE = New System.Windows.Forms.TextBox
        Me.cboDJLX = New System.Windows.Forms.ComboBox
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtIdeName = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtTel = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtFamilyAddress = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtCardNo = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtFamilySysno = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtTeamCode = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtMemberNo = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtIdCardNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtYLZH = New System.Windows.Forms.TextBox
        Me.btnZHYE = New System.Windows.Forms.Button
        Me.tsbJD = New System.Windows.Forms.ProgressBar
        Me.dtpDate = New System.Windows.Forms.DateTimePicker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtClinicNo = New System.Windows.Forms.TextBox
        Me.txtJBMC = New System.Windows.Forms.TextBox
        Me.btnCX = New System.Windows.Forms.Button
        Me.txtLSH = New System.Windows.Forms.TextBox
        Me.btnMXCX = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.dgvJB = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnBCLB = New System.Windows.Forms.Button
        Me.btnMZFL = New System.Windows.Forms.Button
        Me.btnQXDJ = New System.Windows.Forms.Button
        Me.btnDJXG = New System.Windows.Forms.Button
        Me.btnDJCX = New System.Windows.Forms.Button
        Me.btnQXDF = New System.Windows.Forms.Button
        Me.btnMZDF = New System.Windows.Forms.Button
        Me.btnHospInfo = New System.Windows.Forms.Button
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.btnJSCX = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.btnSHZT = New System.Windows.Forms.Button
        Me.btnYJS = New System.Windows.Forms.Button
        Me.btnJS = New System.Windows.Forms.Button
        Me.btnMX = New System.Windows.Forms.Button
        Me.btnRegister = New System.Windows.Forms.Button
        Me.dgvMember = New System.Windows.Forms.DataGridView
        Me.ctmInfo.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.grbWK.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvMember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tsbDel
        '
        Me.tsbDel.Image = CType(resources.GetObject("tsbDel.Image"), System.Drawing.Image)
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Size = New System.Drawing.Size(117, 22)
        Me.tsbDel.Text = "删除(&D)"
        '
        'txtXB
        '
        Me.txtXB.Location = New System.Drawing.Point(384, 10)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.Size = New System.Drawing.Size(63, 23)
        Me.txtXB.TabIndex = 132
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(626, 39)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.Size = New System.Drawing.Size(61, 23)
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
        'tsbClear
        '
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(117, 22)
        Me.tsbClear.Text = "清除(&C)"
        '
        'txtNHXM
        '
        Me.txtNHXM.Location = New System.Drawing.Point(303, 10)
        Me.txtNHXM.Name = "txtNHXM"
        Me.txtNHXM.ReadOnly = True
        Me.txtNHXM.Size = New System.Drawing.Size(77, 23)
        Me.txtNHXM.TabIndex = 61
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(262, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 14)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "姓名"
        '
        'tsbClose
        '
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(117, 22)
        Me.tsbClose.Text = "关闭"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(114, 6)
        '
        'ctmInfo
        '
        Me.ctmInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbDel, Me.tsbClear, Me.ToolStripMenuItem1, Me.tsbClose})
        Me.ctmInfo.Name = "ctmInfo"
        Me.ctmInfo.Size = New System.Drawing.Size(118, 76)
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(585, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 14)
        Me.Label12.TabIndex = 59
        Me.Label12.Text = "余额"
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
        Me.dgvInfo.Size = New System.Drawing.Size(1026, 167)
        Me.dgvInfo.TabIndex = 59
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(663, 10)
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
        Me.txtYSXM.Location = New System.Drawing.Point(303, 39)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(77, 23)
        Me.txtYSXM.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(227, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 14)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "医生/科室"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(384, 39)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(63, 23)
        Me.txtKS.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(453, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "疾病诊断"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtCZZJ)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.txtGRZF)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtDBBX)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtMZJZ)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtJTYE)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtBCJE)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtTCFY)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtZFY)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1008, 51)
        Me.GroupBox2.TabIndex = 56
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "结算"
        '
        'txtCZZJ
        '
        Me.txtCZZJ.Location = New System.Drawing.Point(943, 19)
        Me.txtCZZJ.Name = "txtCZZJ"
        Me.txtCZZJ.Size = New System.Drawing.Size(51, 23)
        Me.txtCZZJ.TabIndex = 15
        Me.txtCZZJ.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(874, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 14)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "财政资金"
        '
        'txtGRZF
        '
        Me.txtGRZF.Location = New System.Drawing.Point(565, 19)
        Me.txtGRZF.Name = "txtGRZF"
        Me.txtGRZF.Size = New System.Drawing.Size(51, 23)
        Me.txtGRZF.TabIndex = 13
        Me.txtGRZF.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(496, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 14)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "个人自付"
        '
        'txtDBBX
        '
        Me.txtDBBX.Location = New System.Drawing.Point(817, 19)
        Me.txtDBBX.Name = "txtDBBX"
        Me.txtDBBX.Size = New System.Drawing.Size(51, 23)
        Me.txtDBBX.TabIndex = 11
        Me.txtDBBX.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(748, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "大病保险"
        '
        'txtMZJZ
        '
        Me.txtMZJZ.Location = New System.Drawing.Point(691, 19)
        Me.txtMZJZ.Name = "txtMZJZ"
        Me.txtMZJZ.Size = New System.Drawing.Size(51, 23)
        Me.txtMZJZ.TabIndex = 9
        Me.txtMZJZ.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(622, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "民政救助"
        '
        'txtJTYE
        '
        Me.txtJTYE.Location = New System.Drawing.Point(439, 19)
        Me.txtJTYE.Name = "txtJTYE"
        Me.txtJTYE.Size = New System.Drawing.Size(51, 23)
        Me.txtJTYE.TabIndex = 7
        Me.txtJTYE.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(370, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 14)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "家庭余额"
        '
        'txtBCJE
        '
        Me.txtBCJE.Location = New System.Drawing.Point(313, 19)
        Me.txtBCJE.Name = "txtBCJE"
        Me.txtBCJE.Size = New System.Drawing.Size(51, 23)
        Me.txtBCJE.TabIndex = 5
        Me.txtBCJE.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(244, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "补偿金额"
        '
        'txtTCFY
        '
        Me.txtTCFY.Location = New System.Drawing.Point(187, 19)
        Me.txtTCFY.Name = "txtTCFY"
        Me.txtTCFY.Size = New System.Drawing.Size(51, 23)
        Me.txtTCFY.TabIndex = 3
        Me.txtTCFY.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(118, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "统筹费用"
        '
        'txtZFY
        '
        Me.txtZFY.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtZFY.ForeColor = System.Drawing.Color.Red
        Me.txtZFY.Location = New System.Drawing.Point(61, 19)
        Me.txtZFY.Name = "txtZFY"
        Me.txtZFY.Size = New System.Drawing.Size(51, 23)
        Me.txtZFY.TabIndex = 3
        Me.txtZFY.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "总费用"
        '
        'txtJE
        '
        Me.txtJE.Location = New System.Drawing.Point(522, 39)
        Me.txtJE.Name = "txtJE"
        Me.txtJE.Size = New System.Drawing.Size(57, 23)
        Me.txtJE.TabIndex = 2
        Me.txtJE.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(453, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "本单金额"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(693, 14)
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
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.Label19)
        Me.grbWK.Controls.Add(Me.cboBCLX)
        Me.grbWK.Controls.Add(Me.Label31)
        Me.grbWK.Controls.Add(Me.cboLYZT)
        Me.grbWK.Controls.Add(Me.Label29)
        Me.grbWK.Controls.Add(Me.Label30)
        Me.grbWK.Controls.Add(Me.cboJZLX)
        Me.grbWK.Controls.Add(Me.Label10)
        Me.grbWK.Controls.Add(Me.txtJCJE)
        Me.grbWK.Controls.Add(Me.cboDJLX)
        Me.grbWK.Controls.Add(Me.txtAge)
        Me.grbWK.Controls.Add(Me.Label28)
        Me.grbWK.Controls.Add(Me.txtIdeName)
        Me.grbWK.Controls.Add(Me.Label27)
        Me.grbWK.Controls.Add(Me.txtTel)
        Me.grbWK.Controls.Add(Me.Label26)
        Me.grbWK.Controls.Add(Me.txtFamilyAddress)
        Me.grbWK.Controls.Add(Me.Label25)
        Me.grbWK.Controls.Add(Me.txtCardNo)
        Me.grbWK.Controls.Add(Me.Label24)
        Me.grbWK.Controls.Add(Me.txtFamilySysno)
        Me.grbWK.Controls.Add(Me.Label23)
        Me.grbWK.Controls.Add(Me.txtTeamCode)
        Me.grbWK.Controls.Add(Me.Label22)
        Me.grbWK.Controls.Add(Me.txtMemberNo)
        Me.grbWK.Controls.Add(Me.Label21)
        Me.grbWK.Controls.Add(Me.Label16)
        Me.grbWK.Controls.Add(Me.txtIdCardNo)
        Me.grbWK.Controls.Add(Me.Label5)
        Me.grbWK.Controls.Add(Me.txtYLZH)
        Me.grbWK.Location = New System.Drawing.Point(8, 66)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(1008, 103)
        Me.grbWK.TabIndex = 75
        Me.grbWK.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(409, 78)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 14)
        Me.Label19.TabIndex = 136
        Me.Label19.Text = "补偿类型"
        '
        'cboBCLX
        '
        Me.cboBCLX.FormattingEnabled = True
        Me.cboBCLX.Items.AddRange(New Object() {"0-门诊补报1"})
        Me.cboBCLX.Location = New System.Drawing.Point(478, 74)
        Me.cboBCLX.Name = "cboBCLX"
        Me.cboBCLX.Size = New System.Drawing.Size(127, 22)
        Me.cboBCLX.TabIndex = 135
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(812, 78)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 14)
        Me.Label31.TabIndex = 96
        Me.Label31.Text = "来院状态"
        '
        'cboLYZT
        '
        Me.cboLYZT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLYZT.FormattingEnabled = True
        Me.cboLYZT.Items.AddRange(New Object() {"1-危", "2-急", "3-一般", "9-其他"})
        Me.cboLYZT.Location = New System.Drawing.Point(881, 74)
        Me.cboLYZT.Name = "cboLYZT"
        Me.cboLYZT.Size = New System.Drawing.Size(127, 22)
        Me.cboLYZT.TabIndex = 95
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 14)
        Me.Label29.TabIndex = 83
        Me.Label29.Text = "减除金额"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(610, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 14)
        Me.Label30.TabIndex = 94
        Me.Label30.Text = "就诊类型"
        '
        'cboJZLX
        '
        Me.cboJZLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJZLX.FormattingEnabled = True
        Me.cboJZLX.Items.AddRange(New Object() {"1-门诊", "3-体格检查", "9-其他"})
        Me.cboJZLX.Location = New System.Drawing.Point(679, 74)
        Me.cboJZLX.Name = "cboJZLX"
        Me.cboJZLX.Size = New System.Drawing.Size(127, 22)
        Me.cboJZLX.TabIndex = 93
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(207, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "登记类型"
        '
        'txtJCJE
        '
        Me.txtJCJE.Location = New System.Drawing.Point(75, 73)
        Me.txtJCJE.Name = "txtJCJE"
        Me.txtJCJE.Size = New System.Drawing.Size(127, 23)
        Me.txtJCJE.TabIndex = 82
        Me.txtJCJE.Text = "0"
        '
        'cboDJLX
        '
        Me.cboDJLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDJLX.FormattingEnabled = True
        Me.cboDJLX.Items.AddRange(New Object() {"1-门诊登记", "2-门诊修改", "3-取消登记"})
        Me.cboDJLX.Location = New System.Drawing.Point(276, 73)
        Me.cboDJLX.Name = "cboDJLX"
        Me.cboDJLX.Size = New System.Drawing.Size(127, 22)
        Me.cboDJLX.TabIndex = 16
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(881, 45)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(126, 23)
        Me.txtAge.TabIndex = 90
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(840, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(35, 14)
        Me.Label28.TabIndex = 89
        Me.Label28.Text = "年龄"
        '
        'txtIdeName
        '
        Me.txtIdeName.Location = New System.Drawing.Point(679, 45)
        Me.txtIdeName.Name = "txtIdeName"
        Me.txtIdeName.ReadOnly = True
        Me.txtIdeName.Size = New System.Drawing.Size(127, 23)
        Me.txtIdeName.TabIndex = 88
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(610, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 14)
        Me.Label27.TabIndex = 87
        Me.Label27.Text = "身份属性"
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(478, 45)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.ReadOnly = True
        Me.txtTel.Size = New System.Drawing.Size(127, 23)
        Me.txtTel.TabIndex = 86
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(409, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 14)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "电话号码"
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.Location = New System.Drawing.Point(277, 45)
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.ReadOnly = True
        Me.txtFamilyAddress.Size = New System.Drawing.Size(127, 23)
        Me.txtFamilyAddress.TabIndex = 84
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(209, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 14)
        Me.Label25.TabIndex = 83
        Me.Label25.Text = "家庭住址"
        '
        'txtCardNo
        '
        Me.txtCardNo.Location = New System.Drawing.Point(75, 45)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.ReadOnly = True
        Me.txtCardNo.Size = New System.Drawing.Size(127, 23)
        Me.txtCardNo.TabIndex = 82
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 14)
        Me.Label24.TabIndex = 81
        Me.Label24.Text = "医疗卡号"
        '
        'txtFamilySysno
        '
        Me.txtFamilySysno.Location = New System.Drawing.Point(679, 16)
        Me.txtFamilySysno.Name = "txtFamilySysno"
        Me.txtFamilySysno.ReadOnly = True
        Me.txtFamilySysno.Size = New System.Drawing.Size(127, 23)
        Me.txtFamilySysno.TabIndex = 80
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(611, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "家庭编码"
        '
        'txtTeamCode
        '
        Me.txtTeamCode.Location = New System.Drawing.Point(478, 16)
        Me.txtTeamCode.Name = "txtTeamCode"
        Me.txtTeamCode.ReadOnly = True
        Me.txtTeamCode.Size = New System.Drawing.Size(127, 23)
        Me.txtTeamCode.TabIndex = 78
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(410, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 14)
        Me.Label22.TabIndex = 77
        Me.Label22.Text = "辖区编码"
        '
        'txtMemberNo
        '
        Me.txtMemberNo.Location = New System.Drawing.Point(277, 16)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.ReadOnly = True
        Me.txtMemberNo.Size = New System.Drawing.Size(127, 23)
        Me.txtMemberNo.TabIndex = 76
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(812, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 70
        Me.Label21.Text = "身份证号"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(209, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "成员编码"
        '
        'txtIdCardNo
        '
        Me.txtIdCardNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtIdCardNo.Location = New System.Drawing.Point(881, 17)
        Me.txtIdCardNo.Name = "txtIdCardNo"
        Me.txtIdCardNo.Size = New System.Drawing.Size(126, 23)
        Me.txtIdCardNo.TabIndex = 69
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "医疗证号"
        '
        'txtYLZH
        '
        Me.txtYLZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYLZH.Location = New System.Drawing.Point(75, 16)
        Me.txtYLZH.Name = "txtYLZH"
        Me.txtYLZH.Size = New System.Drawing.Size(128, 23)
        Me.txtYLZH.TabIndex = 67
        '
        'btnZHYE
        '
        Me.btnZHYE.Image = CType(resources.GetObject("btnZHYE.Image"), System.Drawing.Image)
        Me.btnZHYE.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZHYE.Location = New System.Drawing.Point(17, 233)
        Me.btnZHYE.Name = "btnZHYE"
        Me.btnZHYE.Size = New System.Drawing.Size(87, 23)
        Me.btnZHYE.TabIndex = 134
        Me.btnZHYE.Text = "家庭余额"
        Me.btnZHYE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZHYE.UseVisualStyleBackColor = True
        '
        'tsbJD
        '
        Me.tsbJD.Location = New System.Drawing.Point(918, 39)
        Me.tsbJD.Name = "tsbJD"
        Me.tsbJD.Size = New System.Drawing.Size(96, 23)
        Me.tsbJD.TabIndex = 77
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(734, 10)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(178, 23)
        Me.dtpDate.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtClinicNo)
        Me.Panel1.Controls.Add(Me.txtXB)
        Me.Panel1.Controls.Add(Me.txtNHXM)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.btnJB)
        Me.Panel1.Controls.Add(Me.txtFPH)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.tsbJD)
        Me.Panel1.Controls.Add(Me.txtYSXM)
        Me.Panel1.Controls.Add(Me.txtZHYE)
        Me.Panel1.Controls.Add(Me.txtJE)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtKS)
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
        Me.Panel1.Size = New System.Drawing.Size(1026, 73)
        Me.Panel1.TabIndex = 58
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(693, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 14)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "就诊"
        '
        'txtClinicNo
        '
        Me.txtClinicNo.Location = New System.Drawing.Point(734, 39)
        Me.txtClinicNo.Name = "txtClinicNo"
        Me.txtClinicNo.Size = New System.Drawing.Size(178, 23)
        Me.txtClinicNo.TabIndex = 134
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(522, 10)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(141, 23)
        Me.txtJBMC.TabIndex = 19
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(192, 11)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(64, 23)
        Me.btnCX.TabIndex = 1
        Me.btnCX.Text = "查询"
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'txtLSH
        '
        Me.txtLSH.Location = New System.Drawing.Point(60, 11)
        Me.txtLSH.Name = "txtLSH"
        Me.txtLSH.Size = New System.Drawing.Size(126, 23)
        Me.txtLSH.TabIndex = 0
        '
        'btnMXCX
        '
        Me.btnMXCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMXCX.Location = New System.Drawing.Point(389, 233)
        Me.btnMXCX.Name = "btnMXCX"
        Me.btnMXCX.Size = New System.Drawing.Size(87, 23)
        Me.btnMXCX.TabIndex = 63
        Me.btnMXCX.Text = "明细撤消"
        Me.btnMXCX.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(389, 175)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 23)
        Me.btnClose.TabIndex = 55
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'dgvJB
        '
        Me.dgvJB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(522, 73)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(390, 162)
        Me.dgvJB.TabIndex = 60
        Me.dgvJB.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnBCLB)
        Me.Panel2.Controls.Add(Me.btnMZFL)
        Me.Panel2.Controls.Add(Me.btnQXDJ)
        Me.Panel2.Controls.Add(Me.btnZHYE)
        Me.Panel2.Controls.Add(Me.btnDJXG)
        Me.Panel2.Controls.Add(Me.btnDJCX)
        Me.Panel2.Controls.Add(Me.btnQXDF)
        Me.Panel2.Controls.Add(Me.btnMZDF)
        Me.Panel2.Controls.Add(Me.btnHospInfo)
        Me.Panel2.Controls.Add(Me.grbWK)
        Me.Panel2.Controls.Add(Me.txtOut)
        Me.Panel2.Controls.Add(Me.btnMXCX)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnJSCX)
        Me.Panel2.Controls.Add(Me.btnRead)
        Me.Panel2.Controls.Add(Me.btnSHZT)
        Me.Panel2.Controls.Add(Me.btnYJS)
        Me.Panel2.Controls.Add(Me.btnJS)
        Me.Panel2.Controls.Add(Me.btnMX)
        Me.Panel2.Controls.Add(Me.btnRegister)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 240)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1026, 265)
        Me.Panel2.TabIndex = 61
        '
        'btnBCLB
        '
        Me.btnBCLB.Location = New System.Drawing.Point(482, 233)
        Me.btnBCLB.Name = "btnBCLB"
        Me.btnBCLB.Size = New System.Drawing.Size(87, 23)
        Me.btnBCLB.TabIndex = 135
        Me.btnBCLB.Text = "补偿类别"
        Me.btnBCLB.UseVisualStyleBackColor = True
        Me.btnBCLB.Visible = False
        '
        'btnMZFL
        '
        Me.btnMZFL.Location = New System.Drawing.Point(17, 204)
        Me.btnMZFL.Name = "btnMZFL"
        Me.btnMZFL.Size = New System.Drawing.Size(87, 23)
        Me.btnMZFL.TabIndex = 87
        Me.btnMZFL.Text = "补偿信息"
        Me.btnMZFL.UseVisualStyleBackColor = True
        '
        'btnQXDJ
        '
        Me.btnQXDJ.Location = New System.Drawing.Point(389, 204)
        Me.btnQXDJ.Name = "btnQXDJ"
        Me.btnQXDJ.Size = New System.Drawing.Size(87, 23)
        Me.btnQXDJ.TabIndex = 86
        Me.btnQXDJ.Text = "取消登记"
        Me.btnQXDJ.UseVisualStyleBackColor = True
        '
        'btnDJXG
        '
        Me.btnDJXG.Location = New System.Drawing.Point(203, 204)
        Me.btnDJXG.Name = "btnDJXG"
        Me.btnDJXG.Size = New System.Drawing.Size(87, 23)
        Me.btnDJXG.TabIndex = 85
        Me.btnDJXG.Text = "登记修改"
        Me.btnDJXG.UseVisualStyleBackColor = True
        '
        'btnDJCX
        '
        Me.btnDJCX.Location = New System.Drawing.Point(110, 204)
        Me.btnDJCX.Name = "btnDJCX"
        Me.btnDJCX.Size = New System.Drawing.Size(87, 23)
        Me.btnDJCX.TabIndex = 84
        Me.btnDJCX.Text = "登记查询"
        Me.btnDJCX.UseVisualStyleBackColor = True
        '
        'btnQXDF
        '
        Me.btnQXDF.Location = New System.Drawing.Point(296, 233)
        Me.btnQXDF.Name = "btnQXDF"
        Me.btnQXDF.Size = New System.Drawing.Size(87, 23)
        Me.btnQXDF.TabIndex = 81
        Me.btnQXDF.Text = "取消兑付"
        Me.btnQXDF.UseVisualStyleBackColor = True
        '
        'btnMZDF
        '
        Me.btnMZDF.Image = CType(resources.GetObject("btnMZDF.Image"), System.Drawing.Image)
        Me.btnMZDF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMZDF.Location = New System.Drawing.Point(296, 204)
        Me.btnMZDF.Name = "btnMZDF"
        Me.btnMZDF.Size = New System.Drawing.Size(87, 23)
        Me.btnMZDF.TabIndex = 80
        Me.btnMZDF.Text = "门诊兑付"
        Me.btnMZDF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMZDF.UseVisualStyleBackColor = True
        '
        'btnHospInfo
        '
        Me.btnHospInfo.Location = New System.Drawing.Point(203, 233)
        Me.btnHospInfo.Name = "btnHospInfo"
        Me.btnHospInfo.Size = New System.Drawing.Size(87, 23)
        Me.btnHospInfo.TabIndex = 78
        Me.btnHospInfo.Text = "机构信息"
        Me.btnHospInfo.UseVisualStyleBackColor = True
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(823, 169)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(193, 93)
        Me.txtOut.TabIndex = 66
        '
        'btnJSCX
        '
        Me.btnJSCX.Image = CType(resources.GetObject("btnJSCX.Image"), System.Drawing.Image)
        Me.btnJSCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJSCX.Location = New System.Drawing.Point(296, 175)
        Me.btnJSCX.Name = "btnJSCX"
        Me.btnJSCX.Size = New System.Drawing.Size(87, 23)
        Me.btnJSCX.TabIndex = 31
        Me.btnJSCX.Text = "核算撤销"
        Me.btnJSCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJSCX.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(17, 175)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(87, 23)
        Me.btnRead.TabIndex = 14
        Me.btnRead.Text = "病人信息"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnSHZT
        '
        Me.btnSHZT.Location = New System.Drawing.Point(110, 233)
        Me.btnSHZT.Name = "btnSHZT"
        Me.btnSHZT.Size = New System.Drawing.Size(87, 23)
        Me.btnSHZT.TabIndex = 27
        Me.btnSHZT.Text = "审核状态"
        Me.btnSHZT.UseVisualStyleBackColor = True
        '
        'btnYJS
        '
        Me.btnYJS.Image = CType(resources.GetObject("btnYJS.Image"), System.Drawing.Image)
        Me.btnYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYJS.Location = New System.Drawing.Point(110, 175)
        Me.btnYJS.Name = "btnYJS"
        Me.btnYJS.Size = New System.Drawing.Size(87, 23)
        Me.btnYJS.TabIndex = 54
        Me.btnYJS.Text = "补偿试算"
        Me.btnYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYJS.UseVisualStyleBackColor = True
        '
        'btnJS
        '
        Me.btnJS.Image = CType(resources.GetObject("btnJS.Image"), System.Drawing.Image)
        Me.btnJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJS.Location = New System.Drawing.Point(203, 175)
        Me.btnJS.Name = "btnJS"
        Me.btnJS.Size = New System.Drawing.Size(87, 23)
        Me.btnJS.TabIndex = 29
        Me.btnJS.Text = "门诊补偿"
        Me.btnJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJS.UseVisualStyleBackColor = True
        '
        'btnMX
        '
        Me.btnMX.Location = New System.Drawing.Point(668, 233)
        Me.btnMX.Name = "btnMX"
        Me.btnMX.Size = New System.Drawing.Size(87, 23)
        Me.btnMX.TabIndex = 26
        Me.btnMX.Text = "明细上报"
        Me.btnMX.UseVisualStyleBackColor = True
        Me.btnMX.Visible = False
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(575, 233)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(87, 23)
        Me.btnRegister.TabIndex = 15
        Me.btnRegister.Text = "门诊登记"
        Me.btnRegister.UseVisualStyleBackColor = True
        Me.btnRegister.Visible = False
        '
        'dgvMember
        '
        Me.dgvMember.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvMember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMember.Location = New System.Drawing.Point(83, 73)
        Me.dgvMember.Name = "dgvMember"
        Me.dgvMember.ReadOnly = True
        Me.dgvMember.RowHeadersVisible = False
        Me.dgvMember.RowTemplate.Height = 23
        Me.dgvMember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMember.Size = New System.Drawing.Size(667, 250)
        Me.dgvMember.TabIndex = 62
        Me.dgvMember.Visible = False
        '
        'FrmAH_MZBX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 505)
        Me.Controls.Add(Me.dgvMember)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmAH_MZBX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "门诊报销"
        Me.ctmInfo.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvMember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtXB As System.Windows.Forms.TextBox
    Friend WithEvents txtZHYE As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtNHXM As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctmInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents txtFPH As System.Windows.Forms.TextBox
    Friend WithEvents txtYSXM As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtGRZF As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtDBBX As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMZJZ As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtJTYE As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtBCJE As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtTCFY As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtZFY As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents txtYLZH As System.Windows.Forms.TextBox
    Friend WithEvents tsbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents txtMemberNo As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboDJLX As System.Windows.Forms.ComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents btnMXCX As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnJSCX As System.Windows.Forms.Button
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnSHZT As System.Windows.Forms.Button
    Friend WithEvents btnYJS As System.Windows.Forms.Button
    Friend WithEvents btnJS As System.Windows.Forms.Button
    Friend WithEvents btnMX As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtIdCardNo As System.Windows.Forms.TextBox
    Friend WithEvents txtCardNo As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtFamilySysno As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtTeamCode As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
End Class

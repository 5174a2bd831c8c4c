Partial Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabJSXX = New System.Windows.Forms.TabPage()
        Me.TabCX = New System.Windows.Forms.TabPage()
        Me.ctmDel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboCZY = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboRYLB = New System.Windows.Forms.ComboBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboLX = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboYLLB = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboQH = New System.Windows.Forms.ComboBox()
        Me.btnDC = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnBFD = New System.Windows.Forms.Button()
        Me.btnPrintXQ = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tcCX = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.dgvDZ = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtYWZQH = New System.Windows.Forms.TextBox()
        Me.btnXXDZ = New System.Windows.Forms.Button()
        Me.btnSign = New System.Windows.Forms.Button()
        Me.btnQT = New System.Windows.Forms.Button()
        Me.btnClose_dz = New System.Windows.Forms.Button()
        Me.dgvHZ = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpBegin_hz = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpEnd_hz = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtZQH_hz = New System.Windows.Forms.TextBox()
        Me.btnHZCX_hz = New System.Windows.Forms.Button()
        Me.btnYLFCX = New System.Windows.Forms.Button()
        Me.btnClose_hz = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtGRBH_dy = New System.Windows.Forms.TextBox()
        Me.btnCX_dy = New System.Windows.Forms.Button()
        Me.btnSP_dy = New System.Windows.Forms.Button()
        Me.btnClose_dy = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboSPLB = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpBegin_sb = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dtpEnd_sb = New System.Windows.Forms.DateTimePicker()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtYYBH = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtYYMC = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtYBDJ = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtJZH = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtSBLY = New System.Windows.Forms.TextBox()
        Me.btnSPSB = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtLSH_mx = New System.Windows.Forms.TextBox()
        Me.btnCX_mx = New System.Windows.Forms.Button()
        Me.btnClose_mx = New System.Windows.Forms.Button()
        Me.dgvTZ = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.dtpRQ_tz = New System.Windows.Forms.DateTimePicker()
        Me.btnCX_tz = New System.Windows.Forms.Button()
        Me.btnClose_tz = New System.Windows.Forms.Button()
        Me.dgvJS = New System.Windows.Forms.DataGridView()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtLSH_js = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDJH_js = New System.Windows.Forms.TextBox()
        Me.btnCX_js = New System.Windows.Forms.Button()
        Me.btnKKMX = New System.Windows.Forms.Button()
        Me.btnClose_js = New System.Windows.Forms.Button()
        Me.dgvKK = New System.Windows.Forms.DataGridView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dtpRQ_kk = New System.Windows.Forms.DateTimePicker()
        Me.btnFind_kk = New System.Windows.Forms.Button()
        Me.btnClose_kk = New System.Windows.Forms.Button()
        Me.dgvWTG = New System.Windows.Forms.DataGridView()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.btnFind_wtg = New System.Windows.Forms.Button()
        Me.btnClose_wtg = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabJSXX.SuspendLayout()
        Me.TabCX.SuspendLayout()
        Me.ctmDel.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.tcCX.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.dgvDZ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvHZ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTZ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.dgvJS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.dgvKK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.dgvWTG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabJSXX)
        Me.TabControl1.Controls.Add(Me.TabCX)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1040, 600)
        Me.TabControl1.TabIndex = 0
        '
        'TabJSXX
        '
        Me.TabJSXX.Controls.Add(Me.dgvInfo)
        Me.TabJSXX.Controls.Add(Me.Panel1)
        Me.TabJSXX.Location = New System.Drawing.Point(4, 26)
        Me.TabJSXX.Name = "TabJSXX"
        Me.TabJSXX.Padding = New System.Windows.Forms.Padding(3)
        Me.TabJSXX.Size = New System.Drawing.Size(1032, 570)
        Me.TabJSXX.TabIndex = 0
        Me.TabJSXX.Text = "结算信息"
        Me.TabJSXX.UseVisualStyleBackColor = True
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo.ContextMenuStrip = Me.ctmDel
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(3, 73)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(1026, 494)
        Me.dgvInfo.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpBegin)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dtpEnd)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cboCZY)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cboRYLB)
        Me.Panel1.Controls.Add(Me.btnFind)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.cboLX)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.cboYLLB)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.cboQH)
        Me.Panel1.Controls.Add(Me.btnDC)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnBFD)
        Me.Panel1.Controls.Add(Me.btnPrintXQ)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1026, 70)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "开始日期"
        '
        'dtpBegin
        '
        Me.dtpBegin.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBegin.Location = New System.Drawing.Point(75, 8)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(178, 23)
        Me.dtpBegin.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(265, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "结束日期"
        '
        'dtpEnd
        '
        Me.dtpEnd.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnd.Location = New System.Drawing.Point(334, 8)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(178, 23)
        Me.dtpEnd.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(524, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "操作员"
        '
        'cboCZY
        '
        Me.cboCZY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCZY.FormattingEnabled = True
        Me.cboCZY.Location = New System.Drawing.Point(579, 8)
        Me.cboCZY.Name = "cboCZY"
        Me.cboCZY.Size = New System.Drawing.Size(90, 22)
        Me.cboCZY.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(681, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "人员类别"
        '
        'cboRYLB
        '
        Me.cboRYLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRYLB.FormattingEnabled = True
        Me.cboRYLB.Items.AddRange(New Object() {"全部", "职工", "11-在职", "21-退休", "31-离休", "61-居民"})
        Me.cboRYLB.Location = New System.Drawing.Point(750, 8)
        Me.cboRYLB.Name = "cboRYLB"
        Me.cboRYLB.Size = New System.Drawing.Size(90, 22)
        Me.cboRYLB.TabIndex = 7
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(852, 7)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(87, 23)
        Me.btnFind.TabIndex = 8
        Me.btnFind.Text = "查询"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 14)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "类型"
        '
        'cboLX
        '
        Me.cboLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLX.FormattingEnabled = True
        Me.cboLX.Items.AddRange(New Object() {"全部", "门诊", "住院"})
        Me.cboLX.Location = New System.Drawing.Point(47, 38)
        Me.cboLX.Name = "cboLX"
        Me.cboLX.Size = New System.Drawing.Size(80, 22)
        Me.cboLX.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(139, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "医疗类别"
        '
        'cboYLLB
        '
        Me.cboYLLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLLB.FormattingEnabled = True
        Me.cboYLLB.Items.AddRange(New Object() {"全部", "11-普通门诊", "12-急诊抢救", "13-门诊慢性病", "14-药店购药", "16-转省内门诊大病", "17-转省外门诊大病", "18-特殊疾病门诊", "21-普通住院", "23-转省平台住院", "26-转省内住院", "27-转省外就医", "28-单病种住院", "29-无责任人意外伤害", "52-生育住院", "99-所有类别"})
        Me.cboYLLB.Location = New System.Drawing.Point(208, 38)
        Me.cboYLLB.Name = "cboYLLB"
        Me.cboYLLB.Size = New System.Drawing.Size(140, 22)
        Me.cboYLLB.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(360, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 14)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "县区"
        '
        'cboQH
        '
        Me.cboQH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboQH.FormattingEnabled = True
        Me.cboQH.Items.AddRange(New Object() {"全部", "371301-市辖区", "371302-兰山区", "371311-罗庄区", "371312-河东区", "371321-沂南县", "371322-郯城县", "371323-沂水县", "371324-苍山县", "371325-费县", "371326-平邑县", "371327-莒南县", "371328-蒙阴县", "371329-临沭县", "371330-经济开发区", "371331-高新开发区", "371333-临港产业区", "371336-蒙山旅游区"})
        Me.cboQH.Location = New System.Drawing.Point(401, 38)
        Me.cboQH.Name = "cboQH"
        Me.cboQH.Size = New System.Drawing.Size(140, 22)
        Me.cboQH.TabIndex = 14
        '
        'btnDC
        '
        Me.btnDC.Location = New System.Drawing.Point(553, 37)
        Me.btnDC.Name = "btnDC"
        Me.btnDC.Size = New System.Drawing.Size(87, 23)
        Me.btnDC.TabIndex = 15
        Me.btnDC.Text = "复制"
        Me.btnDC.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(646, 37)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 23)
        Me.btnPrint.TabIndex = 16
        Me.btnPrint.Text = "打印汇总"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnBFD
        '
        Me.btnBFD.Location = New System.Drawing.Point(739, 37)
        Me.btnBFD.Name = "btnBFD"
        Me.btnBFD.Size = New System.Drawing.Size(87, 23)
        Me.btnBFD.TabIndex = 17
        Me.btnBFD.Text = "费用表"
        Me.btnBFD.UseVisualStyleBackColor = True
        '
        'btnPrintXQ
        '
        Me.btnPrintXQ.Location = New System.Drawing.Point(832, 37)
        Me.btnPrintXQ.Name = "btnPrintXQ"
        Me.btnPrintXQ.Size = New System.Drawing.Size(87, 23)
        Me.btnPrintXQ.TabIndex = 18
        Me.btnPrintXQ.Text = "县区汇总"
        Me.btnPrintXQ.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(925, 37)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 23)
        Me.btnClose.TabIndex = 19
        Me.btnClose.Text = "关闭"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'TabCX
        '
        Me.TabCX.Controls.Add(Me.tcCX)
        Me.TabCX.Location = New System.Drawing.Point(4, 26)
        Me.TabCX.Name = "TabCX"
        Me.TabCX.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCX.Size = New System.Drawing.Size(1032, 570)
        Me.TabCX.TabIndex = 1
        Me.TabCX.Text = "中心查询"
        Me.TabCX.UseVisualStyleBackColor = True
        '
        'tcCX
        '
        Me.tcCX.Controls.Add(Me.TabPage1)
        Me.tcCX.Controls.Add(Me.TabPage2)
        Me.tcCX.Controls.Add(Me.TabPage3)
        Me.tcCX.Controls.Add(Me.TabPage4)
        Me.tcCX.Controls.Add(Me.TabPage5)
        Me.tcCX.Controls.Add(Me.TabPage6)
        Me.tcCX.Controls.Add(Me.TabPage7)
        Me.tcCX.Controls.Add(Me.TabPage8)
        Me.tcCX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcCX.Location = New System.Drawing.Point(3, 3)
        Me.tcCX.Name = "tcCX"
        Me.tcCX.SelectedIndex = 0
        Me.tcCX.Size = New System.Drawing.Size(1026, 564)
        Me.tcCX.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgvDZ)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "信息对帐"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgvDZ
        '
        Me.dgvDZ.AllowUserToAddRows = False
        Me.dgvDZ.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvDZ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvDZ.Location = New System.Drawing.Point(3, 43)
        Me.dgvDZ.Name = "dgvDZ"
        Me.dgvDZ.ReadOnly = True
        Me.dgvDZ.RowTemplate.Height = 23
        Me.dgvDZ.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDZ.Size = New System.Drawing.Size(1012, 488)
        Me.dgvDZ.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtYWZQH)
        Me.Panel2.Controls.Add(Me.btnXXDZ)
        Me.Panel2.Controls.Add(Me.btnSign)
        Me.Panel2.Controls.Add(Me.btnQT)
        Me.Panel2.Controls.Add(Me.btnClose_dz)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1010, 40)
        Me.Panel2.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "业务周期号"
        '
        'txtYWZQH
        '
        Me.txtYWZQH.Location = New System.Drawing.Point(89, 8)
        Me.txtYWZQH.Name = "txtYWZQH"
        Me.txtYWZQH.Size = New System.Drawing.Size(150, 23)
        Me.txtYWZQH.TabIndex = 1
        '
        'btnXXDZ
        '
        Me.btnXXDZ.Location = New System.Drawing.Point(251, 7)
        Me.btnXXDZ.Name = "btnXXDZ"
        Me.btnXXDZ.Size = New System.Drawing.Size(87, 23)
        Me.btnXXDZ.TabIndex = 2
        Me.btnXXDZ.Text = "信息对帐"
        Me.btnXXDZ.UseVisualStyleBackColor = True
        '
        'btnSign
        '
        Me.btnSign.Location = New System.Drawing.Point(344, 7)
        Me.btnSign.Name = "btnSign"
        Me.btnSign.Size = New System.Drawing.Size(87, 23)
        Me.btnSign.TabIndex = 3
        Me.btnSign.Text = "签到"
        Me.btnSign.UseVisualStyleBackColor = True
        '
        'btnQT
        '
        Me.btnQT.Location = New System.Drawing.Point(437, 7)
        Me.btnQT.Name = "btnQT"
        Me.btnQT.Size = New System.Drawing.Size(87, 23)
        Me.btnQT.TabIndex = 4
        Me.btnQT.Text = "签退"
        Me.btnQT.UseVisualStyleBackColor = True
        '
        'btnClose_dz
        '
        Me.btnClose_dz.Location = New System.Drawing.Point(530, 7)
        Me.btnClose_dz.Name = "btnClose_dz"
        Me.btnClose_dz.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_dz.TabIndex = 5
        Me.btnClose_dz.Text = "关闭"
        Me.btnClose_dz.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dgvHZ)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "费用汇总"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dgvHZ
        '
        Me.dgvHZ.AllowUserToAddRows = False
        Me.dgvHZ.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvHZ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvHZ.Location = New System.Drawing.Point(3, 43)
        Me.dgvHZ.Name = "dgvHZ"
        Me.dgvHZ.ReadOnly = True
        Me.dgvHZ.RowTemplate.Height = 23
        Me.dgvHZ.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHZ.Size = New System.Drawing.Size(1012, 488)
        Me.dgvHZ.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.dtpBegin_hz)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.dtpEnd_hz)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.txtZQH_hz)
        Me.Panel3.Controls.Add(Me.btnHZCX_hz)
        Me.Panel3.Controls.Add(Me.btnYLFCX)
        Me.Panel3.Controls.Add(Me.btnClose_hz)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1010, 40)
        Me.Panel3.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "开始日期"
        '
        'dtpBegin_hz
        '
        Me.dtpBegin_hz.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpBegin_hz.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBegin_hz.Location = New System.Drawing.Point(75, 8)
        Me.dtpBegin_hz.Name = "dtpBegin_hz"
        Me.dtpBegin_hz.Size = New System.Drawing.Size(178, 23)
        Me.dtpBegin_hz.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(265, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "结束日期"
        '
        'dtpEnd_hz
        '
        Me.dtpEnd_hz.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpEnd_hz.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnd_hz.Location = New System.Drawing.Point(334, 8)
        Me.dtpEnd_hz.Name = "dtpEnd_hz"
        Me.dtpEnd_hz.Size = New System.Drawing.Size(178, 23)
        Me.dtpEnd_hz.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(524, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 14)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "周期号"
        '
        'txtZQH_hz
        '
        Me.txtZQH_hz.Location = New System.Drawing.Point(579, 8)
        Me.txtZQH_hz.Name = "txtZQH_hz"
        Me.txtZQH_hz.Size = New System.Drawing.Size(90, 23)
        Me.txtZQH_hz.TabIndex = 5
        '
        'btnHZCX_hz
        '
        Me.btnHZCX_hz.Location = New System.Drawing.Point(681, 7)
        Me.btnHZCX_hz.Name = "btnHZCX_hz"
        Me.btnHZCX_hz.Size = New System.Drawing.Size(87, 23)
        Me.btnHZCX_hz.TabIndex = 6
        Me.btnHZCX_hz.Text = "汇总查询"
        Me.btnHZCX_hz.UseVisualStyleBackColor = True
        '
        'btnYLFCX
        '
        Me.btnYLFCX.Location = New System.Drawing.Point(774, 7)
        Me.btnYLFCX.Name = "btnYLFCX"
        Me.btnYLFCX.Size = New System.Drawing.Size(87, 23)
        Me.btnYLFCX.TabIndex = 7
        Me.btnYLFCX.Text = "医疗费查询"
        Me.btnYLFCX.UseVisualStyleBackColor = True
        '
        'btnClose_hz
        '
        Me.btnClose_hz.Location = New System.Drawing.Point(867, 7)
        Me.btnClose_hz.Name = "btnClose_hz"
        Me.btnClose_hz.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_hz.TabIndex = 8
        Me.btnClose_hz.Text = "关闭"
        Me.btnClose_hz.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "待遇审批"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dgvJB)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.txtJBMC)
        Me.GroupBox1.Controls.Add(Me.btnJB)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtYYBH)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.txtYYMC)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.txtYBDJ)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtJZH)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtSBLY)
        Me.GroupBox1.Controls.Add(Me.btnSPSB)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1012, 448)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "审批信息上报"
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(75, 49)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(390, 200)
        Me.dgvJB.TabIndex = 0
        Me.dgvJB.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "疾病名称"
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(75, 26)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(180, 23)
        Me.txtJBMC.TabIndex = 2
        '
        'btnJB
        '
        Me.btnJB.Location = New System.Drawing.Point(261, 25)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 3
        Me.btnJB.Text = "…"
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 14)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "医院编号"
        '
        'txtYYBH
        '
        Me.txtYYBH.Location = New System.Drawing.Point(75, 56)
        Me.txtYYBH.Name = "txtYYBH"
        Me.txtYYBH.Size = New System.Drawing.Size(150, 23)
        Me.txtYYBH.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(237, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "医院名称"
        '
        'txtYYMC
        '
        Me.txtYYMC.Location = New System.Drawing.Point(306, 56)
        Me.txtYYMC.Name = "txtYYMC"
        Me.txtYYMC.Size = New System.Drawing.Size(220, 23)
        Me.txtYYMC.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(538, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 14)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "医院等级"
        '
        'txtYBDJ
        '
        Me.txtYBDJ.Location = New System.Drawing.Point(607, 56)
        Me.txtYBDJ.Name = "txtYBDJ"
        Me.txtYBDJ.Size = New System.Drawing.Size(100, 23)
        Me.txtYBDJ.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(719, 60)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 14)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "就诊号"
        '
        'txtJZH
        '
        Me.txtJZH.Location = New System.Drawing.Point(774, 56)
        Me.txtJZH.Name = "txtJZH"
        Me.txtJZH.Size = New System.Drawing.Size(150, 23)
        Me.txtJZH.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 90)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 14)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "申报理由"
        '
        'txtSBLY
        '
        Me.txtSBLY.Location = New System.Drawing.Point(75, 86)
        Me.txtSBLY.Name = "txtSBLY"
        Me.txtSBLY.Size = New System.Drawing.Size(600, 23)
        Me.txtSBLY.TabIndex = 13
        '
        'btnSPSB
        '
        Me.btnSPSB.Location = New System.Drawing.Point(75, 117)
        Me.btnSPSB.Name = "btnSPSB"
        Me.btnSPSB.Size = New System.Drawing.Size(87, 23)
        Me.btnSPSB.TabIndex = 14
        Me.btnSPSB.Text = "审批上报"
        Me.btnSPSB.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.cboSPLB)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.dtpBegin_sb)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.dtpEnd_sb)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 43)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1010, 40)
        Me.Panel5.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "审批类别"
        '
        'cboSPLB
        '
        Me.cboSPLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSPLB.FormattingEnabled = True
        Me.cboSPLB.Items.AddRange(New Object() {"13-门诊慢性病", "16-转省内门诊大病", "17-转省外门诊大病", "18-特殊疾病门诊", "26-转省内住院", "27-转省外就医"})
        Me.cboSPLB.Location = New System.Drawing.Point(75, 8)
        Me.cboSPLB.Name = "cboSPLB"
        Me.cboSPLB.Size = New System.Drawing.Size(160, 22)
        Me.cboSPLB.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(247, 12)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 14)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "审批日期"
        '
        'dtpBegin_sb
        '
        Me.dtpBegin_sb.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegin_sb.Location = New System.Drawing.Point(316, 8)
        Me.dtpBegin_sb.Name = "dtpBegin_sb"
        Me.dtpBegin_sb.Size = New System.Drawing.Size(120, 23)
        Me.dtpBegin_sb.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(448, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 14)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "至"
        '
        'dtpEnd_sb
        '
        Me.dtpEnd_sb.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEnd_sb.Location = New System.Drawing.Point(475, 8)
        Me.dtpEnd_sb.Name = "dtpEnd_sb"
        Me.dtpEnd_sb.Size = New System.Drawing.Size(120, 23)
        Me.dtpEnd_sb.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.txtGRBH_dy)
        Me.Panel4.Controls.Add(Me.btnCX_dy)
        Me.Panel4.Controls.Add(Me.btnSP_dy)
        Me.Panel4.Controls.Add(Me.btnClose_dy)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1010, 40)
        Me.Panel4.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "个人编号"
        '
        'txtGRBH_dy
        '
        Me.txtGRBH_dy.Location = New System.Drawing.Point(75, 8)
        Me.txtGRBH_dy.Name = "txtGRBH_dy"
        Me.txtGRBH_dy.Size = New System.Drawing.Size(150, 23)
        Me.txtGRBH_dy.TabIndex = 1
        '
        'btnCX_dy
        '
        Me.btnCX_dy.Location = New System.Drawing.Point(237, 7)
        Me.btnCX_dy.Name = "btnCX_dy"
        Me.btnCX_dy.Size = New System.Drawing.Size(87, 23)
        Me.btnCX_dy.TabIndex = 2
        Me.btnCX_dy.Text = "封锁状态"
        Me.btnCX_dy.UseVisualStyleBackColor = True
        '
        'btnSP_dy
        '
        Me.btnSP_dy.Location = New System.Drawing.Point(330, 7)
        Me.btnSP_dy.Name = "btnSP_dy"
        Me.btnSP_dy.Size = New System.Drawing.Size(87, 23)
        Me.btnSP_dy.TabIndex = 3
        Me.btnSP_dy.Text = "审批查询"
        Me.btnSP_dy.UseVisualStyleBackColor = True
        '
        'btnClose_dy
        '
        Me.btnClose_dy.Location = New System.Drawing.Point(423, 7)
        Me.btnClose_dy.Name = "btnClose_dy"
        Me.btnClose_dy.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_dy.TabIndex = 4
        Me.btnClose_dy.Text = "关闭"
        Me.btnClose_dy.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.txtLSH_mx)
        Me.TabPage4.Controls.Add(Me.btnCX_mx)
        Me.TabPage4.Controls.Add(Me.btnClose_mx)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "明细查询"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 14)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "流水号"
        '
        'txtLSH_mx
        '
        Me.txtLSH_mx.Location = New System.Drawing.Point(64, 11)
        Me.txtLSH_mx.Name = "txtLSH_mx"
        Me.txtLSH_mx.Size = New System.Drawing.Size(150, 23)
        Me.txtLSH_mx.TabIndex = 1
        '
        'btnCX_mx
        '
        Me.btnCX_mx.Location = New System.Drawing.Point(226, 10)
        Me.btnCX_mx.Name = "btnCX_mx"
        Me.btnCX_mx.Size = New System.Drawing.Size(87, 23)
        Me.btnCX_mx.TabIndex = 2
        Me.btnCX_mx.Text = "明细查询"
        Me.btnCX_mx.UseVisualStyleBackColor = True
        '
        'btnClose_mx
        '
        Me.btnClose_mx.Location = New System.Drawing.Point(319, 10)
        Me.btnClose_mx.Name = "btnClose_mx"
        Me.btnClose_mx.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_mx.TabIndex = 3
        Me.btnClose_mx.Text = "关闭"
        Me.btnClose_mx.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.dgvTZ)
        Me.TabPage5.Controls.Add(Me.Panel6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "通知消息"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'dgvTZ
        '
        Me.dgvTZ.AllowUserToAddRows = False
        Me.dgvTZ.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvTZ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTZ.Location = New System.Drawing.Point(3, 43)
        Me.dgvTZ.Name = "dgvTZ"
        Me.dgvTZ.ReadOnly = True
        Me.dgvTZ.RowTemplate.Height = 23
        Me.dgvTZ.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTZ.Size = New System.Drawing.Size(1012, 488)
        Me.dgvTZ.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.dtpRQ_tz)
        Me.Panel6.Controls.Add(Me.btnCX_tz)
        Me.Panel6.Controls.Add(Me.btnClose_tz)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1010, 40)
        Me.Panel6.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 14)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "日期"
        '
        'dtpRQ_tz
        '
        Me.dtpRQ_tz.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpRQ_tz.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRQ_tz.Location = New System.Drawing.Point(47, 8)
        Me.dtpRQ_tz.Name = "dtpRQ_tz"
        Me.dtpRQ_tz.Size = New System.Drawing.Size(178, 23)
        Me.dtpRQ_tz.TabIndex = 1
        '
        'btnCX_tz
        '
        Me.btnCX_tz.Location = New System.Drawing.Point(237, 7)
        Me.btnCX_tz.Name = "btnCX_tz"
        Me.btnCX_tz.Size = New System.Drawing.Size(87, 23)
        Me.btnCX_tz.TabIndex = 2
        Me.btnCX_tz.Text = "查询"
        Me.btnCX_tz.UseVisualStyleBackColor = True
        '
        'btnClose_tz
        '
        Me.btnClose_tz.Location = New System.Drawing.Point(330, 7)
        Me.btnClose_tz.Name = "btnClose_tz"
        Me.btnClose_tz.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_tz.TabIndex = 3
        Me.btnClose_tz.Text = "关闭"
        Me.btnClose_tz.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.dgvJS)
        Me.TabPage6.Controls.Add(Me.Panel7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "结算查询"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'dgvJS
        '
        Me.dgvJS.AllowUserToAddRows = False
        Me.dgvJS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvJS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvJS.Location = New System.Drawing.Point(3, 43)
        Me.dgvJS.Name = "dgvJS"
        Me.dgvJS.ReadOnly = True
        Me.dgvJS.RowTemplate.Height = 23
        Me.dgvJS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJS.Size = New System.Drawing.Size(1012, 488)
        Me.dgvJS.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.txtLSH_js)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.txtDJH_js)
        Me.Panel7.Controls.Add(Me.btnCX_js)
        Me.Panel7.Controls.Add(Me.btnKKMX)
        Me.Panel7.Controls.Add(Me.btnClose_js)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1010, 40)
        Me.Panel7.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 14)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "就诊流水号"
        '
        'txtLSH_js
        '
        Me.txtLSH_js.Location = New System.Drawing.Point(89, 8)
        Me.txtLSH_js.Name = "txtLSH_js"
        Me.txtLSH_js.Size = New System.Drawing.Size(150, 23)
        Me.txtLSH_js.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(251, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 14)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "单据号"
        '
        'txtDJH_js
        '
        Me.txtDJH_js.Location = New System.Drawing.Point(306, 8)
        Me.txtDJH_js.Name = "txtDJH_js"
        Me.txtDJH_js.Size = New System.Drawing.Size(150, 23)
        Me.txtDJH_js.TabIndex = 3
        '
        'btnCX_js
        '
        Me.btnCX_js.Location = New System.Drawing.Point(468, 7)
        Me.btnCX_js.Name = "btnCX_js"
        Me.btnCX_js.Size = New System.Drawing.Size(87, 23)
        Me.btnCX_js.TabIndex = 4
        Me.btnCX_js.Text = "结算查询"
        Me.btnCX_js.UseVisualStyleBackColor = True
        '
        'btnKKMX
        '
        Me.btnKKMX.Location = New System.Drawing.Point(561, 7)
        Me.btnKKMX.Name = "btnKKMX"
        Me.btnKKMX.Size = New System.Drawing.Size(87, 23)
        Me.btnKKMX.TabIndex = 5
        Me.btnKKMX.Text = "扣款明细"
        Me.btnKKMX.UseVisualStyleBackColor = True
        '
        'btnClose_js
        '
        Me.btnClose_js.Location = New System.Drawing.Point(654, 7)
        Me.btnClose_js.Name = "btnClose_js"
        Me.btnClose_js.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_js.TabIndex = 6
        Me.btnClose_js.Text = "关闭"
        Me.btnClose_js.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.dgvKK)
        Me.TabPage7.Controls.Add(Me.Panel8)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "审核扣款"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'dgvKK
        '
        Me.dgvKK.AllowUserToAddRows = False
        Me.dgvKK.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvKK.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvKK.Location = New System.Drawing.Point(3, 43)
        Me.dgvKK.Name = "dgvKK"
        Me.dgvKK.ReadOnly = True
        Me.dgvKK.RowTemplate.Height = 23
        Me.dgvKK.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKK.Size = New System.Drawing.Size(1012, 488)
        Me.dgvKK.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label26)
        Me.Panel8.Controls.Add(Me.dtpRQ_kk)
        Me.Panel8.Controls.Add(Me.btnFind_kk)
        Me.Panel8.Controls.Add(Me.btnClose_kk)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1010, 40)
        Me.Panel8.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 12)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "扣款年月"
        '
        'dtpRQ_kk
        '
        Me.dtpRQ_kk.CustomFormat = "yyyy-MM"
        Me.dtpRQ_kk.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRQ_kk.Location = New System.Drawing.Point(75, 8)
        Me.dtpRQ_kk.Name = "dtpRQ_kk"
        Me.dtpRQ_kk.Size = New System.Drawing.Size(100, 23)
        Me.dtpRQ_kk.TabIndex = 1
        '
        'btnFind_kk
        '
        Me.btnFind_kk.Location = New System.Drawing.Point(187, 7)
        Me.btnFind_kk.Name = "btnFind_kk"
        Me.btnFind_kk.Size = New System.Drawing.Size(87, 23)
        Me.btnFind_kk.TabIndex = 2
        Me.btnFind_kk.Text = "查询"
        Me.btnFind_kk.UseVisualStyleBackColor = True
        '
        'btnClose_kk
        '
        Me.btnClose_kk.Location = New System.Drawing.Point(280, 7)
        Me.btnClose_kk.Name = "btnClose_kk"
        Me.btnClose_kk.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_kk.TabIndex = 3
        Me.btnClose_kk.Text = "关闭"
        Me.btnClose_kk.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.dgvWTG)
        Me.TabPage8.Controls.Add(Me.Panel9)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1018, 534)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "未通过项目"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'dgvWTG
        '
        Me.dgvWTG.AllowUserToAddRows = False
        Me.dgvWTG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvWTG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWTG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvWTG.Location = New System.Drawing.Point(3, 43)
        Me.dgvWTG.Name = "dgvWTG"
        Me.dgvWTG.ReadOnly = True
        Me.dgvWTG.RowTemplate.Height = 23
        Me.dgvWTG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWTG.Size = New System.Drawing.Size(1012, 488)
        Me.dgvWTG.TabIndex = 0
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.btnFind_wtg)
        Me.Panel9.Controls.Add(Me.btnClose_wtg)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1010, 40)
        Me.Panel9.TabIndex = 1
        '
        'btnFind_wtg
        '
        Me.btnFind_wtg.Location = New System.Drawing.Point(6, 7)
        Me.btnFind_wtg.Name = "btnFind_wtg"
        Me.btnFind_wtg.Size = New System.Drawing.Size(87, 23)
        Me.btnFind_wtg.TabIndex = 0
        Me.btnFind_wtg.Text = "查询"
        Me.btnFind_wtg.UseVisualStyleBackColor = True
        '
        'btnClose_wtg
        '
        Me.btnClose_wtg.Location = New System.Drawing.Point(99, 7)
        Me.btnClose_wtg.Name = "btnClose_wtg"
        Me.btnClose_wtg.Size = New System.Drawing.Size(87, 23)
        Me.btnClose_wtg.TabIndex = 1
        Me.btnClose_wtg.Text = "关闭"
        Me.btnClose_wtg.UseVisualStyleBackColor = True
        '
        'ctmDel
        '
        Me.ctmDel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmDel, Me.ToolStripMenuItem1, Me.tsmClose})
        Me.ctmDel.Name = "ctmDel"
        Me.ctmDel.Size = New System.Drawing.Size(118, 54)
        '
        'tsmDel
        '
        Me.tsmDel.Name = "tsmDel"
        Me.tsmDel.Size = New System.Drawing.Size(117, 22)
        Me.tsmDel.Text = "删除(&D)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(114, 6)
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Size = New System.Drawing.Size(117, 22)
        Me.tsmClose.Text = "关闭"
        '
        'FrmLY_JSCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FrmLY_JSCX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医保结算查询"
        Me.TabControl1.ResumeLayout(False)
        Me.TabJSXX.ResumeLayout(False)
        Me.TabCX.ResumeLayout(False)
        Me.ctmDel.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tcCX.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        CType(Me.dgvDZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvHZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTZ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.dgvJS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.dgvKK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgvWTG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSPSB As System.Windows.Forms.Button
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtSBLY As System.Windows.Forms.TextBox
    Friend WithEvents dtpEnd_sb As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpBegin_sb As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboSPLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnClose_dy As System.Windows.Forms.Button
    Friend WithEvents btnSP_dy As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnCX_dy As System.Windows.Forms.Button
    Friend WithEvents txtGRBH_dy As System.Windows.Forms.TextBox
    Friend WithEvents btnClose_hz As System.Windows.Forms.Button
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents txtLSH_mx As System.Windows.Forms.TextBox
    Friend WithEvents btnYLFCX As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents dtpEnd_hz As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin_hz As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnHZCX_hz As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents dgvTZ As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnClose_tz As System.Windows.Forms.Button
    Friend WithEvents dtpRQ_tz As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnCX_tz As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnClose_js As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtDJH_js As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnCX_js As System.Windows.Forms.Button
    Friend WithEvents txtLSH_js As System.Windows.Forms.TextBox
    Friend WithEvents dgvJS As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents btnCX_mx As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnClose_mx As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents dgvHZ As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtZQH_hz As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabJSXX As System.Windows.Forms.TabPage
    Friend WithEvents TabCX As System.Windows.Forms.TabPage
    Friend WithEvents tcCX As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents dgvDZ As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose_dz As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnQT As System.Windows.Forms.Button
    Friend WithEvents btnXXDZ As System.Windows.Forms.Button
    Friend WithEvents txtYWZQH As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnSign As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGS_MZBC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGS_MZBC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tsbDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtNHXM = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tsbClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ctmInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.txtYSXM = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grbWK = New System.Windows.Forms.GroupBox()
        Me.cboJZLX = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboJZKS = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboYJKS = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboLYZT = New System.Windows.Forms.ComboBox()
        Me.cboDQ = New System.Windows.Forms.ComboBox()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        Me.cboYLZH = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtGRXH = New System.Windows.Forms.TextBox()
        Me.txtYLZH = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tsbJD = New System.Windows.Forms.ProgressBar()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtZJE = New System.Windows.Forms.TextBox()
        Me.txtJE = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.txtLSH = New System.Windows.Forms.TextBox()
        Me.btnQD = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtCYBC = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtCaoYBC = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtJTZH = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtXYBC = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtZHBC = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtZFFY = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtJJBC = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtHLFY = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSJBC = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtZFY = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnMZCZ = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnYJS = New System.Windows.Forms.Button()
        Me.btnJS = New System.Windows.Forms.Button()
        Me.btnCheck = New System.Windows.Forms.Button()
        Me.dgvJTCY = New System.Windows.Forms.DataGridView()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.dgvGRXX = New System.Windows.Forms.DataGridView()
        Me.dgvBCLB = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtJM = New System.Windows.Forms.TextBox()
        Me.ctmInfo.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbWK.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvJTCY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInfo.SuspendLayout()
        CType(Me.dgvGRXX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBCLB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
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
        'txtNHXM
        '
        Me.txtNHXM.Location = New System.Drawing.Point(754, 19)
        Me.txtNHXM.Name = "txtNHXM"
        Me.txtNHXM.ReadOnly = True
        Me.txtNHXM.Size = New System.Drawing.Size(76, 21)
        Me.txtNHXM.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(695, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "农合姓名"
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
        Me.dgvInfo.Location = New System.Drawing.Point(0, 0)
        Me.dgvInfo.Name = "dgvInfo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvInfo.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(640, 183)
        Me.dgvInfo.TabIndex = 0
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(508, 44)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 15
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'txtYSXM
        '
        Me.txtYSXM.Location = New System.Drawing.Point(532, 13)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(66, 21)
        Me.txtYSXM.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(497, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "医生"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(425, 13)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(66, 21)
        Me.txtKS.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(390, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "科室"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(349, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "疾病诊断"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(520, 164)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(81, 23)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "打印(&P)"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(264, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "日期"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "流水号"
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.cboJZLX)
        Me.grbWK.Controls.Add(Me.btnJB)
        Me.grbWK.Controls.Add(Me.Label26)
        Me.grbWK.Controls.Add(Me.Label12)
        Me.grbWK.Controls.Add(Me.txtNHXM)
        Me.grbWK.Controls.Add(Me.Label18)
        Me.grbWK.Controls.Add(Me.cboJZKS)
        Me.grbWK.Controls.Add(Me.Label13)
        Me.grbWK.Controls.Add(Me.cboYJKS)
        Me.grbWK.Controls.Add(Me.Label6)
        Me.grbWK.Controls.Add(Me.cboLYZT)
        Me.grbWK.Controls.Add(Me.cboDQ)
        Me.grbWK.Controls.Add(Me.Label7)
        Me.grbWK.Controls.Add(Me.txtJBMC)
        Me.grbWK.Controls.Add(Me.cboYLZH)
        Me.grbWK.Controls.Add(Me.Label5)
        Me.grbWK.Controls.Add(Me.txtGRXH)
        Me.grbWK.Controls.Add(Me.txtYLZH)
        Me.grbWK.Controls.Add(Me.Label10)
        Me.grbWK.Controls.Add(Me.Label16)
        Me.grbWK.Location = New System.Drawing.Point(8, 6)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(914, 74)
        Me.grbWK.TabIndex = 0
        Me.grbWK.TabStop = False
        Me.grbWK.Text = "农合补偿"
        '
        'cboJZLX
        '
        Me.cboJZLX.FormattingEnabled = True
        Me.cboJZLX.Items.AddRange(New Object() {"1-门诊", "3-体格检查", "4-预防接种", "9-其他"})
        Me.cboJZLX.Location = New System.Drawing.Point(597, 19)
        Me.cboJZLX.Name = "cboJZLX"
        Me.cboJZLX.Size = New System.Drawing.Size(92, 20)
        Me.cboJZLX.TabIndex = 21
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(538, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(53, 12)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "就诊类型"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "一级科室"
        '
        'cboJZKS
        '
        Me.cboJZKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJZKS.FormattingEnabled = True
        Me.cboJZKS.Location = New System.Drawing.Point(233, 45)
        Me.cboJZKS.Name = "cboJZKS"
        Me.cboJZKS.Size = New System.Drawing.Size(110, 20)
        Me.cboJZKS.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(174, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "就诊科室"
        '
        'cboYJKS
        '
        Me.cboYJKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYJKS.FormattingEnabled = True
        Me.cboYJKS.Location = New System.Drawing.Point(65, 45)
        Me.cboYJKS.Name = "cboYJKS"
        Me.cboYJKS.Size = New System.Drawing.Size(103, 20)
        Me.cboYJKS.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(349, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "所属地区"
        '
        'cboLYZT
        '
        Me.cboLYZT.FormattingEnabled = True
        Me.cboLYZT.Items.AddRange(New Object() {"1-危", "2-急", "3-一般", "9-其他"})
        Me.cboLYZT.Location = New System.Drawing.Point(597, 45)
        Me.cboLYZT.Name = "cboLYZT"
        Me.cboLYZT.Size = New System.Drawing.Size(92, 20)
        Me.cboLYZT.TabIndex = 17
        '
        'cboDQ
        '
        Me.cboDQ.FormattingEnabled = True
        Me.cboDQ.Items.AddRange(New Object() {"620000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘肃省", "620100" & Global.Microsoft.VisualBasic.ChrW(9) & "兰州市", "620103" & Global.Microsoft.VisualBasic.ChrW(9) & "七里河区", "620104" & Global.Microsoft.VisualBasic.ChrW(9) & "西固区", "620105" & Global.Microsoft.VisualBasic.ChrW(9) & "安宁区", "620111" & Global.Microsoft.VisualBasic.ChrW(9) & "红古区", "620121" & Global.Microsoft.VisualBasic.ChrW(9) & "永登县", "620122" & Global.Microsoft.VisualBasic.ChrW(9) & "皋兰县", "620123" & Global.Microsoft.VisualBasic.ChrW(9) & "榆中县", "620200" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市", "620300" & Global.Microsoft.VisualBasic.ChrW(9) & "金昌市", "620302" & Global.Microsoft.VisualBasic.ChrW(9) & "金川区", "620321" & Global.Microsoft.VisualBasic.ChrW(9) & "永昌县", "620400" & Global.Microsoft.VisualBasic.ChrW(9) & "白银市", "620402" & Global.Microsoft.VisualBasic.ChrW(9) & "白银区", "620403" & Global.Microsoft.VisualBasic.ChrW(9) & "平川区", "620421" & Global.Microsoft.VisualBasic.ChrW(9) & "靖远县", "620422" & Global.Microsoft.VisualBasic.ChrW(9) & "会宁县", "620423" & Global.Microsoft.VisualBasic.ChrW(9) & "景泰县", "620500" & Global.Microsoft.VisualBasic.ChrW(9) & "天水市", "620502" & Global.Microsoft.VisualBasic.ChrW(9) & "秦州区", "620503" & Global.Microsoft.VisualBasic.ChrW(9) & "麦积区", "620521" & Global.Microsoft.VisualBasic.ChrW(9) & "清水县", "620522" & Global.Microsoft.VisualBasic.ChrW(9) & "秦安县", "620523" & Global.Microsoft.VisualBasic.ChrW(9) & "甘谷县", "620524" & Global.Microsoft.VisualBasic.ChrW(9) & "武山县", "620525" & Global.Microsoft.VisualBasic.ChrW(9) & "张家川回族自治县", "620600" & Global.Microsoft.VisualBasic.ChrW(9) & "武威市", "620602" & Global.Microsoft.VisualBasic.ChrW(9) & "凉州区", "620621" & Global.Microsoft.VisualBasic.ChrW(9) & "民勤县", "620622" & Global.Microsoft.VisualBasic.ChrW(9) & "古浪县", "620623" & Global.Microsoft.VisualBasic.ChrW(9) & "天祝县", "620700" & Global.Microsoft.VisualBasic.ChrW(9) & "张掖市", "620702" & Global.Microsoft.VisualBasic.ChrW(9) & "甘州区", "620721" & Global.Microsoft.VisualBasic.ChrW(9) & "肃南县", "620722" & Global.Microsoft.VisualBasic.ChrW(9) & "民乐县", "620723" & Global.Microsoft.VisualBasic.ChrW(9) & "临泽县", "620724" & Global.Microsoft.VisualBasic.ChrW(9) & "高台县", "620725" & Global.Microsoft.VisualBasic.ChrW(9) & "山丹县", "620800" & Global.Microsoft.VisualBasic.ChrW(9) & "平凉市", "620802" & Global.Microsoft.VisualBasic.ChrW(9) & "崆峒区", "620821" & Global.Microsoft.VisualBasic.ChrW(9) & "泾川县", "620822" & Global.Microsoft.VisualBasic.ChrW(9) & "灵台县", "620823" & Global.Microsoft.VisualBasic.ChrW(9) & "崇信县", "620824" & Global.Microsoft.VisualBasic.ChrW(9) & "华亭县", "620825" & Global.Microsoft.VisualBasic.ChrW(9) & "庄浪县", "620826" & Global.Microsoft.VisualBasic.ChrW(9) & "静宁县", "620900" & Global.Microsoft.VisualBasic.ChrW(9) & "酒泉市", "620902" & Global.Microsoft.VisualBasic.ChrW(9) & "肃州区", "620921" & Global.Microsoft.VisualBasic.ChrW(9) & "金塔县", "620922" & Global.Microsoft.VisualBasic.ChrW(9) & "安西县", "620923" & Global.Microsoft.VisualBasic.ChrW(9) & "肃北蒙古族自治县", "620924" & Global.Microsoft.VisualBasic.ChrW(9) & "阿克塞哈萨克族自治县", "620981" & Global.Microsoft.VisualBasic.ChrW(9) & "玉门市", "620982" & Global.Microsoft.VisualBasic.ChrW(9) & "敦煌市", "621000" & Global.Microsoft.VisualBasic.ChrW(9) & "庆阳市", "621002" & Global.Microsoft.VisualBasic.ChrW(9) & "西峰区", "621021" & Global.Microsoft.VisualBasic.ChrW(9) & "庆城县", "621022" & Global.Microsoft.VisualBasic.ChrW(9) & "环县", "621023" & Global.Microsoft.VisualBasic.ChrW(9) & "华池县", "621024" & Global.Microsoft.VisualBasic.ChrW(9) & "合水县", "621025" & Global.Microsoft.VisualBasic.ChrW(9) & "正宁县", "621026" & Global.Microsoft.VisualBasic.ChrW(9) & "宁县", "621027" & Global.Microsoft.VisualBasic.ChrW(9) & "镇原县", "621100" & Global.Microsoft.VisualBasic.ChrW(9) & "定西市", "621102" & Global.Microsoft.VisualBasic.ChrW(9) & "安定区", "621121" & Global.Microsoft.VisualBasic.ChrW(9) & "通渭县", "621122" & Global.Microsoft.VisualBasic.ChrW(9) & "陇西县", "621123" & Global.Microsoft.VisualBasic.ChrW(9) & "渭源县", "621124" & Global.Microsoft.VisualBasic.ChrW(9) & "临洮县", "621125" & Global.Microsoft.VisualBasic.ChrW(9) & "漳县", "621126" & Global.Microsoft.VisualBasic.ChrW(9) & "岷县", "621200" & Global.Microsoft.VisualBasic.ChrW(9) & "陇南市", "621202" & Global.Microsoft.VisualBasic.ChrW(9) & "武都区", "621223" & Global.Microsoft.VisualBasic.ChrW(9) & "宕昌县", "621221" & Global.Microsoft.VisualBasic.ChrW(9) & "成县", "621224" & Global.Microsoft.VisualBasic.ChrW(9) & "康县", "621222" & Global.Microsoft.VisualBasic.ChrW(9) & "文县", "621225" & Global.Microsoft.VisualBasic.ChrW(9) & "西和县", "621226" & Global.Microsoft.VisualBasic.ChrW(9) & "礼县", "621228" & Global.Microsoft.VisualBasic.ChrW(9) & "两当县", "621227" & Global.Microsoft.VisualBasic.ChrW(9) & "徽县", "622900" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏回族自治州", "622901" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏市", "622921" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏县", "622922" & Global.Microsoft.VisualBasic.ChrW(9) & "康乐县", "622923" & Global.Microsoft.VisualBasic.ChrW(9) & "永靖县", "622924" & Global.Microsoft.VisualBasic.ChrW(9) & "广河县", "622925" & Global.Microsoft.VisualBasic.ChrW(9) & "和政县", "622926" & Global.Microsoft.VisualBasic.ChrW(9) & "东乡县", "622927" & Global.Microsoft.VisualBasic.ChrW(9) & "积石山保安族东乡族撒拉族自治县", "623000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘南藏族自治州", "623001" & Global.Microsoft.VisualBasic.ChrW(9) & "合作市", "623021" & Global.Microsoft.VisualBasic.ChrW(9) & "临潭县", "623022" & Global.Microsoft.VisualBasic.ChrW(9) & "卓尼县", "623023" & Global.Microsoft.VisualBasic.ChrW(9) & "舟曲县", "623024" & Global.Microsoft.VisualBasic.ChrW(9) & "迭部县", "623025" & Global.Microsoft.VisualBasic.ChrW(9) & "玛曲县", "623026" & Global.Microsoft.VisualBasic.ChrW(9) & "碌曲县", "623027" & Global.Microsoft.VisualBasic.ChrW(9) & "夏河县", "620201" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市"})
        Me.cboDQ.Location = New System.Drawing.Point(408, 19)
        Me.cboDQ.Name = "cboDQ"
        Me.cboDQ.Size = New System.Drawing.Size(124, 20)
        Me.cboDQ.TabIndex = 4
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(408, 45)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(107, 21)
        Me.txtJBMC.TabIndex = 14
        '
        'cboYLZH
        '
        Me.cboYLZH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLZH.FormattingEnabled = True
        Me.cboYLZH.Items.AddRange(New Object() {"新医疗证号", "旧医疗证号", "验证卡号"})
        Me.cboYLZH.Location = New System.Drawing.Point(65, 19)
        Me.cboYLZH.Name = "cboYLZH"
        Me.cboYLZH.Size = New System.Drawing.Size(103, 20)
        Me.cboYLZH.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "查询类型"
        '
        'txtGRXH
        '
        Me.txtGRXH.Location = New System.Drawing.Point(754, 45)
        Me.txtGRXH.Name = "txtGRXH"
        Me.txtGRXH.ReadOnly = True
        Me.txtGRXH.Size = New System.Drawing.Size(76, 21)
        Me.txtGRXH.TabIndex = 8
        '
        'txtYLZH
        '
        Me.txtYLZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYLZH.Location = New System.Drawing.Point(174, 19)
        Me.txtYLZH.Name = "txtYLZH"
        Me.txtYLZH.Size = New System.Drawing.Size(169, 21)
        Me.txtYLZH.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(538, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "来院状态"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(695, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "成员序号"
        '
        'tsbJD
        '
        Me.tsbJD.Location = New System.Drawing.Point(695, 17)
        Me.tsbJD.Name = "tsbJD"
        Me.tsbJD.Size = New System.Drawing.Size(135, 20)
        Me.tsbJD.TabIndex = 18
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(299, 13)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(85, 21)
        Me.dtpDate.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtZJE)
        Me.Panel1.Controls.Add(Me.txtJE)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtYSXM)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtKS)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.btnCX)
        Me.Panel1.Controls.Add(Me.txtLSH)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(866, 45)
        Me.Panel1.TabIndex = 0
        '
        'txtZJE
        '
        Me.txtZJE.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtZJE.ForeColor = System.Drawing.Color.Red
        Me.txtZJE.Location = New System.Drawing.Point(782, 12)
        Me.txtZJE.Name = "txtZJE"
        Me.txtZJE.Size = New System.Drawing.Size(79, 23)
        Me.txtZJE.TabIndex = 3
        Me.txtZJE.Text = "0"
        '
        'txtJE
        '
        Me.txtJE.Location = New System.Drawing.Point(663, 13)
        Me.txtJE.Name = "txtJE"
        Me.txtJE.Size = New System.Drawing.Size(66, 21)
        Me.txtJE.TabIndex = 2
        Me.txtJE.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(735, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "总金额"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(604, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "本单金额"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(184, 12)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(74, 23)
        Me.btnCX.TabIndex = 1
        Me.btnCX.Text = "查询(&S)"
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'txtLSH
        '
        Me.txtLSH.Location = New System.Drawing.Point(52, 13)
        Me.txtLSH.Name = "txtLSH"
        Me.txtLSH.Size = New System.Drawing.Size(126, 21)
        Me.txtLSH.TabIndex = 0
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(8, 164)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(71, 23)
        Me.btnQD.TabIndex = 2
        Me.btnQD.Text = "登录"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(607, 164)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 23)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(156, 84)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(357, 179)
        Me.dgvJB.TabIndex = 60
        Me.dgvJB.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnRead)
        Me.Panel2.Controls.Add(Me.txtOut)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.grbWK)
        Me.Panel2.Controls.Add(Me.btnQD)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnMZCZ)
        Me.Panel2.Controls.Add(Me.btnFind)
        Me.Panel2.Controls.Add(Me.btnYJS)
        Me.Panel2.Controls.Add(Me.btnJS)
        Me.Panel2.Controls.Add(Me.btnCheck)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 267)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(866, 211)
        Me.Panel2.TabIndex = 3
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(85, 164)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(81, 23)
        Me.btnRead.TabIndex = 66
        Me.btnRead.Text = "读卡(&R)"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(649, 90)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(212, 87)
        Me.WebBrowser1.TabIndex = 65
        Me.WebBrowser1.Url = New System.Uri("file:///D:/ReadCard.htm", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(703, 166)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(135, 30)
        Me.txtOut.TabIndex = 64
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtJM)
        Me.GroupBox2.Controls.Add(Me.txtCYBC)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.txtCaoYBC)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtJTZH)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtXYBC)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtZHBC)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtZFFY)
        Me.GroupBox2.Controls.Add(Me.tsbJD)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtJJBC)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txtHLFY)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtSJBC)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtZFY)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(914, 72)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "试算结果"
        '
        'txtCYBC
        '
        Me.txtCYBC.Location = New System.Drawing.Point(618, 45)
        Me.txtCYBC.Name = "txtCYBC"
        Me.txtCYBC.Size = New System.Drawing.Size(71, 21)
        Me.txtCYBC.TabIndex = 19
        Me.txtCYBC.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(560, 49)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 12)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "中成补偿"
        '
        'txtCaoYBC
        '
        Me.txtCaoYBC.Location = New System.Drawing.Point(479, 45)
        Me.txtCaoYBC.Name = "txtCaoYBC"
        Me.txtCaoYBC.Size = New System.Drawing.Size(71, 21)
        Me.txtCaoYBC.TabIndex = 15
        Me.txtCaoYBC.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(420, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "中草补偿"
        '
        'txtJTZH
        '
        Me.txtJTZH.Location = New System.Drawing.Point(201, 45)
        Me.txtJTZH.Name = "txtJTZH"
        Me.txtJTZH.Size = New System.Drawing.Size(71, 21)
        Me.txtJTZH.TabIndex = 17
        Me.txtJTZH.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(142, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "家庭账户"
        '
        'txtXYBC
        '
        Me.txtXYBC.Location = New System.Drawing.Point(337, 45)
        Me.txtXYBC.Name = "txtXYBC"
        Me.txtXYBC.Size = New System.Drawing.Size(71, 21)
        Me.txtXYBC.TabIndex = 13
        Me.txtXYBC.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(278, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "西药补偿"
        '
        'txtZHBC
        '
        Me.txtZHBC.Location = New System.Drawing.Point(479, 18)
        Me.txtZHBC.Name = "txtZHBC"
        Me.txtZHBC.Size = New System.Drawing.Size(71, 21)
        Me.txtZHBC.TabIndex = 7
        Me.txtZHBC.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(420, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "帐户补偿"
        '
        'txtZFFY
        '
        Me.txtZFFY.Location = New System.Drawing.Point(201, 18)
        Me.txtZFFY.Name = "txtZFFY"
        Me.txtZFFY.Size = New System.Drawing.Size(71, 21)
        Me.txtZFFY.TabIndex = 3
        Me.txtZFFY.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(142, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "自费费用"
        '
        'txtJJBC
        '
        Me.txtJJBC.Location = New System.Drawing.Point(618, 18)
        Me.txtJJBC.Name = "txtJJBC"
        Me.txtJJBC.Size = New System.Drawing.Size(71, 21)
        Me.txtJJBC.TabIndex = 9
        Me.txtJJBC.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(559, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "基金补偿"
        '
        'txtHLFY
        '
        Me.txtHLFY.Location = New System.Drawing.Point(337, 18)
        Me.txtHLFY.Name = "txtHLFY"
        Me.txtHLFY.Size = New System.Drawing.Size(71, 21)
        Me.txtHLFY.TabIndex = 5
        Me.txtHLFY.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(278, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "合理费用"
        '
        'txtSJBC
        '
        Me.txtSJBC.Location = New System.Drawing.Point(65, 45)
        Me.txtSJBC.Name = "txtSJBC"
        Me.txtSJBC.Size = New System.Drawing.Size(71, 21)
        Me.txtSJBC.TabIndex = 11
        Me.txtSJBC.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 12)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "实际补偿"
        '
        'txtZFY
        '
        Me.txtZFY.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtZFY.ForeColor = System.Drawing.Color.Red
        Me.txtZFY.Location = New System.Drawing.Point(65, 17)
        Me.txtZFY.Name = "txtZFY"
        Me.txtZFY.Size = New System.Drawing.Size(71, 23)
        Me.txtZFY.TabIndex = 1
        Me.txtZFY.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "总 费 用"
        '
        'btnMZCZ
        '
        Me.btnMZCZ.Image = CType(resources.GetObject("btnMZCZ.Image"), System.Drawing.Image)
        Me.btnMZCZ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMZCZ.Location = New System.Drawing.Point(433, 164)
        Me.btnMZCZ.Name = "btnMZCZ"
        Me.btnMZCZ.Size = New System.Drawing.Size(81, 23)
        Me.btnMZCZ.TabIndex = 7
        Me.btnMZCZ.Text = "门诊冲正"
        Me.btnMZCZ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMZCZ.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
        Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind.Location = New System.Drawing.Point(172, 164)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(81, 23)
        Me.btnFind.TabIndex = 3
        Me.btnFind.Text = "查询(&R)"
        Me.btnFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnYJS
        '
        Me.btnYJS.Image = CType(resources.GetObject("btnYJS.Image"), System.Drawing.Image)
        Me.btnYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYJS.Location = New System.Drawing.Point(259, 164)
        Me.btnYJS.Name = "btnYJS"
        Me.btnYJS.Size = New System.Drawing.Size(81, 23)
        Me.btnYJS.TabIndex = 5
        Me.btnYJS.Text = "试算(&T)"
        Me.btnYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYJS.UseVisualStyleBackColor = True
        '
        'btnJS
        '
        Me.btnJS.Image = CType(resources.GetObject("btnJS.Image"), System.Drawing.Image)
        Me.btnJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJS.Location = New System.Drawing.Point(346, 164)
        Me.btnJS.Name = "btnJS"
        Me.btnJS.Size = New System.Drawing.Size(81, 23)
        Me.btnJS.TabIndex = 6
        Me.btnJS.Text = "收费(&O)"
        Me.btnJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJS.UseVisualStyleBackColor = True
        '
        'btnCheck
        '
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCheck.Location = New System.Drawing.Point(694, 164)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(81, 23)
        Me.btnCheck.TabIndex = 4
        Me.btnCheck.Text = "验证住院"
        Me.btnCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCheck.UseVisualStyleBackColor = True
        Me.btnCheck.Visible = False
        '
        'dgvJTCY
        '
        Me.dgvJTCY.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJTCY.Location = New System.Drawing.Point(156, 84)
        Me.dgvJTCY.Name = "dgvJTCY"
        Me.dgvJTCY.ReadOnly = True
        Me.dgvJTCY.RowHeadersVisible = False
        Me.dgvJTCY.RowTemplate.Height = 23
        Me.dgvJTCY.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJTCY.Size = New System.Drawing.Size(267, 179)
        Me.dgvJTCY.TabIndex = 5
        Me.dgvJTCY.Visible = False
        '
        'pnlInfo
        '
        Me.pnlInfo.Controls.Add(Me.WebBrowser1)
        Me.pnlInfo.Controls.Add(Me.dgvInfo)
        Me.pnlInfo.Controls.Add(Me.Splitter1)
        Me.pnlInfo.Controls.Add(Me.dgvGRXX)
        Me.pnlInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInfo.Location = New System.Drawing.Point(0, 84)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(866, 183)
        Me.pnlInfo.TabIndex = 2
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Location = New System.Drawing.Point(640, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 183)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'dgvGRXX
        '
        Me.dgvGRXX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGRXX.Dock = System.Windows.Forms.DockStyle.Right
        Me.dgvGRXX.Location = New System.Drawing.Point(643, 0)
        Me.dgvGRXX.Name = "dgvGRXX"
        Me.dgvGRXX.ReadOnly = True
        Me.dgvGRXX.RowHeadersVisible = False
        Me.dgvGRXX.RowTemplate.Height = 23
        Me.dgvGRXX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvGRXX.Size = New System.Drawing.Size(223, 183)
        Me.dgvGRXX.TabIndex = 63
        '
        'dgvBCLB
        '
        Me.dgvBCLB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBCLB.Location = New System.Drawing.Point(156, 84)
        Me.dgvBCLB.Name = "dgvBCLB"
        Me.dgvBCLB.ReadOnly = True
        Me.dgvBCLB.RowHeadersVisible = False
        Me.dgvBCLB.RowTemplate.Height = 23
        Me.dgvBCLB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvBCLB.Size = New System.Drawing.Size(344, 179)
        Me.dgvBCLB.TabIndex = 4
        Me.dgvBCLB.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(866, 39)
        Me.Panel3.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(360, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 26)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "农合门诊补偿"
        '
        'txtJM
        '
        Me.txtJM.Location = New System.Drawing.Point(695, 45)
        Me.txtJM.Name = "txtJM"
        Me.txtJM.ReadOnly = True
        Me.txtJM.Size = New System.Drawing.Size(135, 21)
        Me.txtJM.TabIndex = 20
        '
        'FrmGS_MZBC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 478)
        Me.Controls.Add(Me.dgvBCLB)
        Me.Controls.Add(Me.dgvJTCY)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.pnlInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "FrmGS_MZBC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "门诊补偿"
        Me.ctmInfo.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvJTCY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInfo.ResumeLayout(False)
        CType(Me.dgvGRXX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBCLB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtNHXM As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ctmInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents txtYSXM As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents txtYLZH As System.Windows.Forms.TextBox
    Friend WithEvents tsbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnMZCZ As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnYJS As System.Windows.Forms.Button
    Friend WithEvents btnJS As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents cboYLZH As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboDQ As System.Windows.Forms.ComboBox
    Friend WithEvents dgvJTCY As System.Windows.Forms.DataGridView
    Friend WithEvents pnlInfo As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents dgvGRXX As System.Windows.Forms.DataGridView
    Friend WithEvents dgvBCLB As System.Windows.Forms.DataGridView
    Friend WithEvents cboLYZT As System.Windows.Forms.ComboBox
    Friend WithEvents txtGRXH As System.Windows.Forms.TextBox
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtZJE As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboJZKS As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboYJKS As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCYBC As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtCaoYBC As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtJTZH As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtXYBC As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtZHBC As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtZFFY As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtJJBC As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtHLFY As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSJBC As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtZFY As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboJZLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents txtJM As System.Windows.Forms.TextBox
End Class

Partial Class FrmAH_CYDJ
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvMember = New System.Windows.Forms.DataGridView()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.dgvZLFS = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRYCS = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtYSXM = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtCWH = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNHDJH = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtRYZD = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtJBBM = New System.Windows.Forms.TextBox()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtZLFS = New System.Windows.Forms.TextBox()
        Me.btnZLFS = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboCYZT = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dtpCYRQ = New System.Windows.Forms.DateTimePicker()
        Me.grbWK = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtYLZH = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNHXM = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtTeamCode = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtFamilySysno = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtIdCardNo = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtCardNo = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtFamilyAddress = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtIdeName = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDJLX = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.cboLYZT = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboBCLX = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtZHYE = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtZFY = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTCFY = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtBCJE = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtJTYE = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtGRZF = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtMZJZ = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtDBBX = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtCZZJ = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.btnBCLB = New System.Windows.Forms.Button()
        Me.btnCYDJ = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnBCSS = New System.Windows.Forms.Button()
        Me.btnZYBC = New System.Windows.Forms.Button()
        Me.btnZYDF = New System.Windows.Forms.Button()
        Me.btnQXDF = New System.Windows.Forms.Button()
        Me.btnBCCX = New System.Windows.Forms.Button()
        Me.btnFDXX = New System.Windows.Forms.Button()
        Me.btnZHYE = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tsbJD = New System.Windows.Forms.ProgressBar()
        Me.txtOut = New System.Windows.Forms.TextBox()
        CType(Me.dgvMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvZLFS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grbWK.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvMember
        '
        Me.dgvMember.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvMember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMember.Location = New System.Drawing.Point(83, 183)
        Me.dgvMember.Name = "dgvMember"
        Me.dgvMember.ReadOnly = True
        Me.dgvMember.RowHeadersVisible = False
        Me.dgvMember.RowTemplate.Height = 23
        Me.dgvMember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMember.Size = New System.Drawing.Size(667, 200)
        Me.dgvMember.TabIndex = 0
        Me.dgvMember.Visible = False
        '
        'dgvJB
        '
        Me.dgvJB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(486, 102)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(390, 162)
        Me.dgvJB.TabIndex = 1
        Me.dgvJB.Visible = False
        '
        'dgvZLFS
        '
        Me.dgvZLFS.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvZLFS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvZLFS.Location = New System.Drawing.Point(687, 102)
        Me.dgvZLFS.Name = "dgvZLFS"
        Me.dgvZLFS.ReadOnly = True
        Me.dgvZLFS.RowHeadersVisible = False
        Me.dgvZLFS.RowTemplate.Height = 23
        Me.dgvZLFS.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvZLFS.Size = New System.Drawing.Size(330, 162)
        Me.dgvZLFS.TabIndex = 2
        Me.dgvZLFS.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtZYH)
        Me.GroupBox1.Controls.Add(Me.btnCX)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtRYCS)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtSex)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtAge)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.dtpCSRQ)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dtpRYRQ)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtKS)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtYSXM)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtCWH)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtNHDJH)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtRYZD)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtJBBM)
        Me.GroupBox1.Controls.Add(Me.btnJB)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.txtZLFS)
        Me.GroupBox1.Controls.Add(Me.btnZLFS)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.cboCYZT)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.dtpCYRQ)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1010, 136)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "住院信息"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "住院号"
        '
        'txtZYH
        '
        Me.txtZYH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZYH.Location = New System.Drawing.Point(75, 16)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(70, 23)
        Me.txtZYH.TabIndex = 1
        '
        'btnCX
        '
        Me.btnCX.Location = New System.Drawing.Point(149, 16)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(53, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.Text = "查询"
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(208, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "入院次数"
        '
        'txtRYCS
        '
        Me.txtRYCS.Location = New System.Drawing.Point(277, 16)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(127, 23)
        Me.txtRYCS.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(437, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 14)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "姓名"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(478, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(127, 23)
        Me.txtName.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(638, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 14)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "性别"
        '
        'txtSex
        '
        Me.txtSex.Location = New System.Drawing.Point(679, 16)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(127, 23)
        Me.txtSex.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(840, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "年龄"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(881, 16)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(126, 23)
        Me.txtAge.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "出生日期"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpCSRQ.Location = New System.Drawing.Point(75, 45)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(127, 23)
        Me.dtpCSRQ.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "入院日期"
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpRYRQ.Location = New System.Drawing.Point(277, 45)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(127, 23)
        Me.dtpRYRQ.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(437, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 14)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "科室"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(478, 45)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(127, 23)
        Me.txtKS.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(638, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 14)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "医生"
        '
        'txtYSXM
        '
        Me.txtYSXM.Location = New System.Drawing.Point(679, 45)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(127, 23)
        Me.txtYSXM.TabIndex = 18
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(826, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 14)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "床位号"
        '
        'txtCWH
        '
        Me.txtCWH.Location = New System.Drawing.Point(881, 45)
        Me.txtCWH.Name = "txtCWH"
        Me.txtCWH.Size = New System.Drawing.Size(126, 23)
        Me.txtCWH.TabIndex = 20
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 14)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "登记号"
        '
        'txtNHDJH
        '
        Me.txtNHDJH.Location = New System.Drawing.Point(75, 74)
        Me.txtNHDJH.Name = "txtNHDJH"
        Me.txtNHDJH.Size = New System.Drawing.Size(127, 23)
        Me.txtNHDJH.TabIndex = 22
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(208, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 14)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "入院诊断"
        '
        'txtRYZD
        '
        Me.txtRYZD.Location = New System.Drawing.Point(277, 74)
        Me.txtRYZD.Name = "txtRYZD"
        Me.txtRYZD.ReadOnly = True
        Me.txtRYZD.Size = New System.Drawing.Size(127, 23)
        Me.txtRYZD.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(409, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "出院诊断"
        '
        'txtJBBM
        '
        Me.txtJBBM.Location = New System.Drawing.Point(478, 74)
        Me.txtJBBM.Name = "txtJBBM"
        Me.txtJBBM.Size = New System.Drawing.Size(103, 23)
        Me.txtJBBM.TabIndex = 26
        '
        'btnJB
        '
        Me.btnJB.Location = New System.Drawing.Point(581, 74)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 27
        Me.btnJB.Text = "…"
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(610, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 14)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "治疗方式"
        '
        'txtZLFS
        '
        Me.txtZLFS.Location = New System.Drawing.Point(679, 74)
        Me.txtZLFS.Name = "txtZLFS"
        Me.txtZLFS.Size = New System.Drawing.Size(103, 23)
        Me.txtZLFS.TabIndex = 29
        '
        'btnZLFS
        '
        Me.btnZLFS.Location = New System.Drawing.Point(782, 74)
        Me.btnZLFS.Name = "btnZLFS"
        Me.btnZLFS.Size = New System.Drawing.Size(24, 23)
        Me.btnZLFS.TabIndex = 30
        Me.btnZLFS.Text = "…"
        Me.btnZLFS.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(812, 78)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 14)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "出院状态"
        '
        'cboCYZT
        '
        Me.cboCYZT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCYZT.FormattingEnabled = True
        Me.cboCYZT.Items.AddRange(New Object() {"1-治愈", "2-好转", "3-未愈", "4-死亡", "9-其他"})
        Me.cboCYZT.Location = New System.Drawing.Point(881, 74)
        Me.cboCYZT.Name = "cboCYZT"
        Me.cboCYZT.Size = New System.Drawing.Size(126, 22)
        Me.cboCYZT.TabIndex = 32
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 107)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 14)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "出院日期"
        '
        'dtpCYRQ
        '
        Me.dtpCYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpCYRQ.Location = New System.Drawing.Point(75, 103)
        Me.dtpCYRQ.Name = "dtpCYRQ"
        Me.dtpCYRQ.Size = New System.Drawing.Size(127, 23)
        Me.dtpCYRQ.TabIndex = 34
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.Label9)
        Me.grbWK.Controls.Add(Me.txtYLZH)
        Me.grbWK.Controls.Add(Me.Label5)
        Me.grbWK.Controls.Add(Me.txtNHXM)
        Me.grbWK.Controls.Add(Me.Label22)
        Me.grbWK.Controls.Add(Me.txtMemberNo)
        Me.grbWK.Controls.Add(Me.Label23)
        Me.grbWK.Controls.Add(Me.txtTeamCode)
        Me.grbWK.Controls.Add(Me.Label24)
        Me.grbWK.Controls.Add(Me.txtFamilySysno)
        Me.grbWK.Controls.Add(Me.Label21)
        Me.grbWK.Controls.Add(Me.txtIdCardNo)
        Me.grbWK.Controls.Add(Me.Label25)
        Me.grbWK.Controls.Add(Me.txtCardNo)
        Me.grbWK.Controls.Add(Me.Label26)
        Me.grbWK.Controls.Add(Me.txtFamilyAddress)
        Me.grbWK.Controls.Add(Me.Label27)
        Me.grbWK.Controls.Add(Me.txtTel)
        Me.grbWK.Controls.Add(Me.Label28)
        Me.grbWK.Controls.Add(Me.txtIdeName)
        Me.grbWK.Controls.Add(Me.Label6)
        Me.grbWK.Controls.Add(Me.cboDJLX)
        Me.grbWK.Controls.Add(Me.Label31)
        Me.grbWK.Controls.Add(Me.cboLYZT)
        Me.grbWK.Controls.Add(Me.Label2)
        Me.grbWK.Controls.Add(Me.cboBCLX)
        Me.grbWK.Controls.Add(Me.Label4)
        Me.grbWK.Controls.Add(Me.txtZHYE)
        Me.grbWK.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.grbWK.Location = New System.Drawing.Point(8, 144)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(1010, 107)
        Me.grbWK.TabIndex = 4
        Me.grbWK.TabStop = False
        Me.grbWK.Text = "农合信息"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "医疗证号"
        '
        'txtYLZH
        '
        Me.txtYLZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYLZH.Location = New System.Drawing.Point(75, 16)
        Me.txtYLZH.Name = "txtYLZH"
        Me.txtYLZH.Size = New System.Drawing.Size(127, 23)
        Me.txtYLZH.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(208, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "农合姓名"
        '
        'txtNHXM
        '
        Me.txtNHXM.Location = New System.Drawing.Point(277, 16)
        Me.txtNHXM.Name = "txtNHXM"
        Me.txtNHXM.ReadOnly = True
        Me.txtNHXM.Size = New System.Drawing.Size(127, 23)
        Me.txtNHXM.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(409, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 14)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "成员编码"
        '
        'txtMemberNo
        '
        Me.txtMemberNo.Location = New System.Drawing.Point(478, 16)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.ReadOnly = True
        Me.txtMemberNo.Size = New System.Drawing.Size(127, 23)
        Me.txtMemberNo.TabIndex = 5
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(610, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "辖区编码"
        '
        'txtTeamCode
        '
        Me.txtTeamCode.Location = New System.Drawing.Point(679, 16)
        Me.txtTeamCode.Name = "txtTeamCode"
        Me.txtTeamCode.ReadOnly = True
        Me.txtTeamCode.Size = New System.Drawing.Size(127, 23)
        Me.txtTeamCode.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(812, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 14)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "家庭编码"
        '
        'txtFamilySysno
        '
        Me.txtFamilySysno.Location = New System.Drawing.Point(881, 16)
        Me.txtFamilySysno.Name = "txtFamilySysno"
        Me.txtFamilySysno.ReadOnly = True
        Me.txtFamilySysno.Size = New System.Drawing.Size(126, 23)
        Me.txtFamilySysno.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "身份证号"
        '
        'txtIdCardNo
        '
        Me.txtIdCardNo.Location = New System.Drawing.Point(75, 45)
        Me.txtIdCardNo.Name = "txtIdCardNo"
        Me.txtIdCardNo.ReadOnly = True
        Me.txtIdCardNo.Size = New System.Drawing.Size(127, 23)
        Me.txtIdCardNo.TabIndex = 11
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(208, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 14)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "医疗卡号"
        '
        'txtCardNo
        '
        Me.txtCardNo.Location = New System.Drawing.Point(277, 45)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.ReadOnly = True
        Me.txtCardNo.Size = New System.Drawing.Size(127, 23)
        Me.txtCardNo.TabIndex = 13
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(409, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 14)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "家庭住址"
        '
        'txtFamilyAddress
        '
        Me.txtFamilyAddress.Location = New System.Drawing.Point(478, 45)
        Me.txtFamilyAddress.Name = "txtFamilyAddress"
        Me.txtFamilyAddress.ReadOnly = True
        Me.txtFamilyAddress.Size = New System.Drawing.Size(127, 23)
        Me.txtFamilyAddress.TabIndex = 15
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(610, 49)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 14)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "电话号码"
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(679, 45)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(127, 23)
        Me.txtTel.TabIndex = 17
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(812, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 14)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "身份属性"
        '
        'txtIdeName
        '
        Me.txtIdeName.Location = New System.Drawing.Point(881, 45)
        Me.txtIdeName.Name = "txtIdeName"
        Me.txtIdeName.ReadOnly = True
        Me.txtIdeName.Size = New System.Drawing.Size(126, 23)
        Me.txtIdeName.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "登记类型"
        '
        'cboDJLX
        '
        Me.cboDJLX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDJLX.FormattingEnabled = True
        Me.cboDJLX.Items.AddRange(New Object() {"1-入院登记", "2-入院修改", "3-取消入院", "4-出院登记", "5-取消出院"})
        Me.cboDJLX.Location = New System.Drawing.Point(75, 74)
        Me.cboDJLX.Name = "cboDJLX"
        Me.cboDJLX.Size = New System.Drawing.Size(127, 22)
        Me.cboDJLX.TabIndex = 21
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(208, 78)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 14)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "来院状态"
        '
        'cboLYZT
        '
        Me.cboLYZT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLYZT.FormattingEnabled = True
        Me.cboLYZT.Items.AddRange(New Object() {"1-危", "2-急", "3-一般", "9-其他"})
        Me.cboLYZT.Location = New System.Drawing.Point(277, 74)
        Me.cboLYZT.Name = "cboLYZT"
        Me.cboLYZT.Size = New System.Drawing.Size(127, 22)
        Me.cboLYZT.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(409, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "补偿类型"
        '
        'cboBCLX
        '
        Me.cboBCLX.FormattingEnabled = True
        Me.cboBCLX.Items.AddRange(New Object() {"21-普通住院"})
        Me.cboBCLX.Location = New System.Drawing.Point(478, 74)
        Me.cboBCLX.Name = "cboBCLX"
        Me.cboBCLX.Size = New System.Drawing.Size(127, 22)
        Me.cboBCLX.TabIndex = 25
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(610, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 14)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "帐户余额"
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(679, 74)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.Size = New System.Drawing.Size(127, 23)
        Me.txtZHYE.TabIndex = 27
        Me.txtZHYE.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.txtZFY)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.txtTCFY)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.txtBCJE)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtJTYE)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.txtGRZF)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.txtMZJZ)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.txtDBBX)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.txtCZZJ)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 255)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1010, 51)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "结算"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(49, 14)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "总费用"
        '
        'txtZFY
        '
        Me.txtZFY.ForeColor = System.Drawing.Color.Red
        Me.txtZFY.Location = New System.Drawing.Point(61, 19)
        Me.txtZFY.Name = "txtZFY"
        Me.txtZFY.ReadOnly = True
        Me.txtZFY.Size = New System.Drawing.Size(51, 23)
        Me.txtZFY.TabIndex = 1
        Me.txtZFY.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(124, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 14)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "统筹费用"
        '
        'txtTCFY
        '
        Me.txtTCFY.Location = New System.Drawing.Point(193, 19)
        Me.txtTCFY.Name = "txtTCFY"
        Me.txtTCFY.ReadOnly = True
        Me.txtTCFY.Size = New System.Drawing.Size(51, 23)
        Me.txtTCFY.TabIndex = 3
        Me.txtTCFY.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(256, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 14)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "补偿金额"
        '
        'txtBCJE
        '
        Me.txtBCJE.Location = New System.Drawing.Point(325, 19)
        Me.txtBCJE.Name = "txtBCJE"
        Me.txtBCJE.ReadOnly = True
        Me.txtBCJE.Size = New System.Drawing.Size(51, 23)
        Me.txtBCJE.TabIndex = 5
        Me.txtBCJE.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(388, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(63, 14)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "家庭余额"
        '
        'txtJTYE
        '
        Me.txtJTYE.Location = New System.Drawing.Point(457, 19)
        Me.txtJTYE.Name = "txtJTYE"
        Me.txtJTYE.ReadOnly = True
        Me.txtJTYE.Size = New System.Drawing.Size(51, 23)
        Me.txtJTYE.TabIndex = 7
        Me.txtJTYE.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(520, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(63, 14)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "个人自付"
        '
        'txtGRZF
        '
        Me.txtGRZF.Location = New System.Drawing.Point(589, 19)
        Me.txtGRZF.Name = "txtGRZF"
        Me.txtGRZF.ReadOnly = True
        Me.txtGRZF.Size = New System.Drawing.Size(51, 23)
        Me.txtGRZF.TabIndex = 9
        Me.txtGRZF.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(652, 23)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 14)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "民政救助"
        '
        'txtMZJZ
        '
        Me.txtMZJZ.Location = New System.Drawing.Point(721, 19)
        Me.txtMZJZ.Name = "txtMZJZ"
        Me.txtMZJZ.ReadOnly = True
        Me.txtMZJZ.Size = New System.Drawing.Size(51, 23)
        Me.txtMZJZ.TabIndex = 11
        Me.txtMZJZ.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(784, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "大病保险"
        '
        'txtDBBX
        '
        Me.txtDBBX.Location = New System.Drawing.Point(853, 19)
        Me.txtDBBX.Name = "txtDBBX"
        Me.txtDBBX.ReadOnly = True
        Me.txtDBBX.Size = New System.Drawing.Size(51, 23)
        Me.txtDBBX.TabIndex = 13
        Me.txtDBBX.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(916, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 14)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "财政资金"
        '
        'txtCZZJ
        '
        Me.txtCZZJ.Location = New System.Drawing.Point(985, 19)
        Me.txtCZZJ.Name = "txtCZZJ"
        Me.txtCZZJ.ReadOnly = True
        Me.txtCZZJ.Size = New System.Drawing.Size(51, 23)
        Me.txtCZZJ.TabIndex = 15
        Me.txtCZZJ.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnRead)
        Me.Panel1.Controls.Add(Me.btnBCLB)
        Me.Panel1.Controls.Add(Me.btnCYDJ)
        Me.Panel1.Controls.Add(Me.btnDel)
        Me.Panel1.Controls.Add(Me.btnBCSS)
        Me.Panel1.Controls.Add(Me.btnZYBC)
        Me.Panel1.Controls.Add(Me.btnZYDF)
        Me.Panel1.Controls.Add(Me.btnQXDF)
        Me.Panel1.Controls.Add(Me.btnBCCX)
        Me.Panel1.Controls.Add(Me.btnFDXX)
        Me.Panel1.Controls.Add(Me.btnZHYE)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.tsbJD)
        Me.Panel1.Controls.Add(Me.txtOut)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 310)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1026, 100)
        Me.Panel1.TabIndex = 6
        '
        'btnRead
        '
        Me.btnRead.Location = New System.Drawing.Point(17, 8)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(87, 23)
        Me.btnRead.TabIndex = 0
        Me.btnRead.Text = "农合成员"
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnBCLB
        '
        Me.btnBCLB.Location = New System.Drawing.Point(110, 8)
        Me.btnBCLB.Name = "btnBCLB"
        Me.btnBCLB.Size = New System.Drawing.Size(87, 23)
        Me.btnBCLB.TabIndex = 1
        Me.btnBCLB.Text = "补偿类别"
        Me.btnBCLB.UseVisualStyleBackColor = True
        '
        'btnCYDJ
        '
        Me.btnCYDJ.Location = New System.Drawing.Point(203, 8)
        Me.btnCYDJ.Name = "btnCYDJ"
        Me.btnCYDJ.Size = New System.Drawing.Size(87, 23)
        Me.btnCYDJ.TabIndex = 2
        Me.btnCYDJ.Text = "出院登记"
        Me.btnCYDJ.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(296, 8)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(87, 23)
        Me.btnDel.TabIndex = 3
        Me.btnDel.Text = "取消出院"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnBCSS
        '
        Me.btnBCSS.Location = New System.Drawing.Point(389, 8)
        Me.btnBCSS.Name = "btnBCSS"
        Me.btnBCSS.Size = New System.Drawing.Size(87, 23)
        Me.btnBCSS.TabIndex = 4
        Me.btnBCSS.Text = "补偿试算"
        Me.btnBCSS.UseVisualStyleBackColor = True
        '
        'btnZYBC
        '
        Me.btnZYBC.Location = New System.Drawing.Point(482, 8)
        Me.btnZYBC.Name = "btnZYBC"
        Me.btnZYBC.Size = New System.Drawing.Size(87, 23)
        Me.btnZYBC.TabIndex = 5
        Me.btnZYBC.Text = "住院补偿"
        Me.btnZYBC.UseVisualStyleBackColor = True
        '
        'btnZYDF
        '
        Me.btnZYDF.Location = New System.Drawing.Point(575, 8)
        Me.btnZYDF.Name = "btnZYDF"
        Me.btnZYDF.Size = New System.Drawing.Size(87, 23)
        Me.btnZYDF.TabIndex = 6
        Me.btnZYDF.Text = "住院兑付"
        Me.btnZYDF.UseVisualStyleBackColor = True
        '
        'btnQXDF
        '
        Me.btnQXDF.Location = New System.Drawing.Point(17, 37)
        Me.btnQXDF.Name = "btnQXDF"
        Me.btnQXDF.Size = New System.Drawing.Size(87, 23)
        Me.btnQXDF.TabIndex = 7
        Me.btnQXDF.Text = "取消兑付"
        Me.btnQXDF.UseVisualStyleBackColor = True
        '
        'btnBCCX
        '
        Me.btnBCCX.Location = New System.Drawing.Point(110, 37)
        Me.btnBCCX.Name = "btnBCCX"
        Me.btnBCCX.Size = New System.Drawing.Size(87, 23)
        Me.btnBCCX.TabIndex = 8
        Me.btnBCCX.Text = "核算撤销"
        Me.btnBCCX.UseVisualStyleBackColor = True
        '
        'btnFDXX
        '
        Me.btnFDXX.Location = New System.Drawing.Point(203, 37)
        Me.btnFDXX.Name = "btnFDXX"
        Me.btnFDXX.Size = New System.Drawing.Size(87, 23)
        Me.btnFDXX.TabIndex = 9
        Me.btnFDXX.Text = "分段信息"
        Me.btnFDXX.UseVisualStyleBackColor = True
        '
        'btnZHYE
        '
        Me.btnZHYE.Location = New System.Drawing.Point(296, 37)
        Me.btnZHYE.Name = "btnZHYE"
        Me.btnZHYE.Size = New System.Drawing.Size(87, 23)
        Me.btnZHYE.TabIndex = 10
        Me.btnZHYE.Text = "家庭余额"
        Me.btnZHYE.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(389, 37)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 23)
        Me.btnPrint.TabIndex = 11
        Me.btnPrint.Text = "打印"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(482, 37)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 23)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(17, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 14)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "进度"
        '
        'tsbJD
        '
        Me.tsbJD.Location = New System.Drawing.Point(68, 67)
        Me.tsbJD.Name = "tsbJD"
        Me.tsbJD.Size = New System.Drawing.Size(594, 23)
        Me.tsbJD.TabIndex = 14
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(672, 8)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOut.Size = New System.Drawing.Size(344, 82)
        Me.txtOut.TabIndex = 15
        '
        'FrmAH_CYDJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 410)
        Me.Controls.Add(Me.dgvMember)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.dgvZLFS)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbWK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmAH_CYDJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合出院登记"
        CType(Me.dgvMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvZLFS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboBCLX As System.Windows.Forms.ComboBox
    Friend WithEvents btnZHYE As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cboLYZT As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZHYE As System.Windows.Forms.TextBox
    Friend WithEvents cboDJLX As System.Windows.Forms.ComboBox
    Friend WithEvents btnZYBC As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNHXM As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtIdeName As System.Windows.Forms.TextBox
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtFamilyAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtCardNo As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtFamilySysno As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtTeamCode As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtMemberNo As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtIdCardNo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtYLZH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCWH As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents txtNHDJH As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtRYZD As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJBBM As System.Windows.Forms.TextBox
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtRYCS As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtYSXM As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnBCCX As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents btnCYDJ As System.Windows.Forms.Button
    Friend WithEvents dtpCYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboCYZT As System.Windows.Forms.ComboBox
    Friend WithEvents btnFDXX As System.Windows.Forms.Button
End Class

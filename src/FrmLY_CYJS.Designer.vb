<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLY_CYJS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLY_CYJS))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdbWK = New System.Windows.Forms.RadioButton()
        Me.rdbYK = New System.Windows.Forms.RadioButton()
        Me.grbWK = New System.Windows.Forms.GroupBox()
        Me.rdbSFZH = New System.Windows.Forms.RadioButton()
        Me.rdbGRBH = New System.Windows.Forms.RadioButton()
        Me.txtSFZH = New System.Windows.Forms.TextBox()
        Me.btnJSCX = New System.Windows.Forms.Button()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.btnYJS = New System.Windows.Forms.Button()
        Me.btnJS = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtXB = New System.Windows.Forms.TextBox()
        Me.txtTC = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboYLLB = New System.Windows.Forms.ComboBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtYBKH = New System.Windows.Forms.TextBox()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.txtYBXM = New System.Windows.Forms.TextBox()
        Me.lblCS = New System.Windows.Forms.Label()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblRY = New System.Windows.Forms.Label()
        Me.lblRYCS = New System.Windows.Forms.Label()
        Me.txtRYCS = New System.Windows.Forms.TextBox()
        Me.lblAds = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtAds = New System.Windows.Forms.TextBox()
        Me.lblRYKS = New System.Windows.Forms.Label()
        Me.txtZHYE = New System.Windows.Forms.TextBox()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.lblRYBF = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRYBF = New System.Windows.Forms.TextBox()
        Me.txtRYLB = New System.Windows.Forms.TextBox()
        Me.lblYJYE = New System.Windows.Forms.Label()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.cboCYYY = New System.Windows.Forms.ComboBox()
        Me.dtpCYRQ = New System.Windows.Forms.DateTimePicker()
        Me.txtFPH = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        Me.txtHZLB = New System.Windows.Forms.TextBox()
        Me.btnQD = New System.Windows.Forms.Button()
        Me.txtJZJ = New System.Windows.Forms.TextBox()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.btnPrint_JM = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtGWY = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtHJ = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkZZ = New System.Windows.Forms.CheckBox()
        Me.chkZSPT = New System.Windows.Forms.CheckBox()
        Me.chkZTJS = New System.Windows.Forms.CheckBox()
        Me.chkZHZF = New System.Windows.Forms.CheckBox()
        Me.txtGRBH = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtYLZL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtXJ = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtZH = New System.Windows.Forms.TextBox()
        Me.btnPrint_zg = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsbBank = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsmGZKK = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsbJD = New System.Windows.Forms.ToolStripProgressBar()
        Me.GroupBox1.SuspendLayout()
        Me.grbWK.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbWK)
        Me.GroupBox1.Controls.Add(Me.rdbYK)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 280)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(109, 55)
        Me.GroupBox1.TabIndex = 148
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "读卡"
        '
        'rdbWK
        '
        Me.rdbWK.AutoSize = True
        Me.rdbWK.Checked = True
        Me.rdbWK.Location = New System.Drawing.Point(56, 22)
        Me.rdbWK.Name = "rdbWK"
        Me.rdbWK.Size = New System.Drawing.Size(47, 16)
        Me.rdbWK.TabIndex = 53
        Me.rdbWK.TabStop = True
        Me.rdbWK.Text = "无卡"
        Me.rdbWK.UseVisualStyleBackColor = True
        '
        'rdbYK
        '
        Me.rdbYK.AutoSize = True
        Me.rdbYK.Location = New System.Drawing.Point(6, 22)
        Me.rdbYK.Name = "rdbYK"
        Me.rdbYK.Size = New System.Drawing.Size(47, 16)
        Me.rdbYK.TabIndex = 53
        Me.rdbYK.Text = "有卡"
        Me.rdbYK.UseVisualStyleBackColor = True
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.rdbSFZH)
        Me.grbWK.Controls.Add(Me.rdbGRBH)
        Me.grbWK.Controls.Add(Me.txtSFZH)
        Me.grbWK.Location = New System.Drawing.Point(127, 281)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(295, 55)
        Me.grbWK.TabIndex = 134
        Me.grbWK.TabStop = False
        '
        'rdbSFZH
        '
        Me.rdbSFZH.AutoSize = True
        Me.rdbSFZH.Checked = True
        Me.rdbSFZH.Location = New System.Drawing.Point(83, 21)
        Me.rdbSFZH.Name = "rdbSFZH"
        Me.rdbSFZH.Size = New System.Drawing.Size(71, 16)
        Me.rdbSFZH.TabIndex = 69
        Me.rdbSFZH.TabStop = True
        Me.rdbSFZH.Text = "身份证号"
        Me.rdbSFZH.UseVisualStyleBackColor = True
        '
        'rdbGRBH
        '
        Me.rdbGRBH.AutoSize = True
        Me.rdbGRBH.Location = New System.Drawing.Point(6, 21)
        Me.rdbGRBH.Name = "rdbGRBH"
        Me.rdbGRBH.Size = New System.Drawing.Size(71, 16)
        Me.rdbGRBH.TabIndex = 68
        Me.rdbGRBH.Text = "个人编号"
        Me.rdbGRBH.UseVisualStyleBackColor = True
        '
        'txtSFZH
        '
        Me.txtSFZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSFZH.Location = New System.Drawing.Point(155, 20)
        Me.txtSFZH.Name = "txtSFZH"
        Me.txtSFZH.Size = New System.Drawing.Size(137, 21)
        Me.txtSFZH.TabIndex = 67
        '
        'btnJSCX
        '
        Me.btnJSCX.Image = CType(resources.GetObject("btnJSCX.Image"), System.Drawing.Image)
        Me.btnJSCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJSCX.Location = New System.Drawing.Point(683, 283)
        Me.btnJSCX.Name = "btnJSCX"
        Me.btnJSCX.Size = New System.Drawing.Size(79, 23)
        Me.btnJSCX.TabIndex = 140
        Me.btnJSCX.Text = "结算撤消"
        Me.btnJSCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJSCX.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(428, 283)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(79, 23)
        Me.btnRead.TabIndex = 138
        Me.btnRead.Text = "读卡(&R)"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'btnYJS
        '
        Me.btnYJS.Image = CType(resources.GetObject("btnYJS.Image"), System.Drawing.Image)
        Me.btnYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYJS.Location = New System.Drawing.Point(513, 283)
        Me.btnYJS.Name = "btnYJS"
        Me.btnYJS.Size = New System.Drawing.Size(79, 23)
        Me.btnYJS.TabIndex = 141
        Me.btnYJS.Text = "预结算"
        Me.btnYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYJS.UseVisualStyleBackColor = True
        '
        'btnJS
        '
        Me.btnJS.Image = CType(resources.GetObject("btnJS.Image"), System.Drawing.Image)
        Me.btnJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJS.Location = New System.Drawing.Point(598, 283)
        Me.btnJS.Name = "btnJS"
        Me.btnJS.Size = New System.Drawing.Size(79, 23)
        Me.btnJS.TabIndex = 139
        Me.btnJS.Text = "结算(&O)"
        Me.btnJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJS.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(450, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 12)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "救助金支付"
        '
        'txtXB
        '
        Me.txtXB.Location = New System.Drawing.Point(320, 23)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.Size = New System.Drawing.Size(57, 21)
        Me.txtXB.TabIndex = 130
        '
        'txtTC
        '
        Me.txtTC.Location = New System.Drawing.Point(284, 22)
        Me.txtTC.Name = "txtTC"
        Me.txtTC.Size = New System.Drawing.Size(64, 21)
        Me.txtTC.TabIndex = 5
        Me.txtTC.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(249, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "统筹"
        '
        'cboYLLB
        '
        Me.cboYLLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLLB.FormattingEnabled = True
        Me.cboYLLB.Items.AddRange(New Object() {"21-普通住院", "23-转省平台住院", "26-转省内住院", "27-转省外就医", "28-单病种住院", "29-无责任人意外伤害", "52-生育住院", "99-所有类别"})
        Me.cboYLLB.Location = New System.Drawing.Point(172, 50)
        Me.cboYLLB.Name = "cboYLLB"
        Me.cboYLLB.Size = New System.Drawing.Size(105, 20)
        Me.cboYLLB.TabIndex = 88
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(683, 312)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 23)
        Me.btnClose.TabIndex = 142
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(10, 342)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(750, 61)
        Me.txtOut.TabIndex = 146
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(312, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 26)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "医保出院结算"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(774, 44)
        Me.Panel1.TabIndex = 151
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtXB)
        Me.GroupBox3.Controls.Add(Me.btnCX)
        Me.GroupBox3.Controls.Add(Me.dtpCSRQ)
        Me.GroupBox3.Controls.Add(Me.dtpRYRQ)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblName)
        Me.GroupBox3.Controls.Add(Me.txtName)
        Me.GroupBox3.Controls.Add(Me.txtYBKH)
        Me.GroupBox3.Controls.Add(Me.lblSex)
        Me.GroupBox3.Controls.Add(Me.txtSex)
        Me.GroupBox3.Controls.Add(Me.txtYBXM)
        Me.GroupBox3.Controls.Add(Me.lblCS)
        Me.GroupBox3.Controls.Add(Me.txtAge)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.lblRY)
        Me.GroupBox3.Controls.Add(Me.lblRYCS)
        Me.GroupBox3.Controls.Add(Me.txtRYCS)
        Me.GroupBox3.Controls.Add(Me.lblAds)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.txtAds)
        Me.GroupBox3.Controls.Add(Me.lblRYKS)
        Me.GroupBox3.Controls.Add(Me.txtZHYE)
        Me.GroupBox3.Controls.Add(Me.txtKS)
        Me.GroupBox3.Controls.Add(Me.lblRYBF)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtRYBF)
        Me.GroupBox3.Controls.Add(Me.txtRYLB)
        Me.GroupBox3.Controls.Add(Me.lblYJYE)
        Me.GroupBox3.Controls.Add(Me.btnJB)
        Me.GroupBox3.Controls.Add(Me.cboCYYY)
        Me.GroupBox3.Controls.Add(Me.dtpCYRQ)
        Me.GroupBox3.Controls.Add(Me.txtFPH)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtZYH)
        Me.GroupBox3.Controls.Add(Me.txtJBMC)
        Me.GroupBox3.Controls.Add(Me.txtHZLB)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(748, 138)
        Me.GroupBox3.TabIndex = 150
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "基本信息"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(383, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 133
        Me.Label20.Text = "人员类别"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(564, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "出生日期"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(152, 22)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(26, 23)
        Me.btnCX.TabIndex = 78
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCSRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCSRQ.Location = New System.Drawing.Point(623, 50)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(109, 21)
        Me.dtpCSRQ.TabIndex = 131
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(380, 77)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(84, 21)
        Me.dtpRYRQ.TabIndex = 127
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(184, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "医保卡号"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "住院号"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(6, 81)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(29, 12)
        Me.lblName.TabIndex = 83
        Me.lblName.Text = "姓名"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Location = New System.Drawing.Point(62, 77)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(72, 21)
        Me.txtName.TabIndex = 84
        '
        'txtYBKH
        '
        Me.txtYBKH.Location = New System.Drawing.Point(243, 50)
        Me.txtYBKH.Name = "txtYBKH"
        Me.txtYBKH.ReadOnly = True
        Me.txtYBKH.Size = New System.Drawing.Size(134, 21)
        Me.txtYBKH.TabIndex = 122
        '
        'lblSex
        '
        Me.lblSex.AutoSize = True
        Me.lblSex.Location = New System.Drawing.Point(140, 81)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(29, 12)
        Me.lblSex.TabIndex = 86
        Me.lblSex.Text = "性别"
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.SystemColors.Window
        Me.txtSex.Location = New System.Drawing.Point(175, 77)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(54, 21)
        Me.txtSex.TabIndex = 87
        '
        'txtYBXM
        '
        Me.txtYBXM.Location = New System.Drawing.Point(243, 23)
        Me.txtYBXM.Name = "txtYBXM"
        Me.txtYBXM.ReadOnly = True
        Me.txtYBXM.Size = New System.Drawing.Size(72, 21)
        Me.txtYBXM.TabIndex = 120
        '
        'lblCS
        '
        Me.lblCS.AutoSize = True
        Me.lblCS.Location = New System.Drawing.Point(235, 81)
        Me.lblCS.Name = "lblCS"
        Me.lblCS.Size = New System.Drawing.Size(29, 12)
        Me.lblCS.TabIndex = 89
        Me.lblCS.Text = "年龄"
        '
        'txtAge
        '
        Me.txtAge.BackColor = System.Drawing.SystemColors.Window
        Me.txtAge.Location = New System.Drawing.Point(270, 77)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(45, 21)
        Me.txtAge.TabIndex = 90
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(184, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 119
        Me.Label18.Text = "医保姓名"
        '
        'lblRY
        '
        Me.lblRY.AutoSize = True
        Me.lblRY.Location = New System.Drawing.Point(321, 81)
        Me.lblRY.Name = "lblRY"
        Me.lblRY.Size = New System.Drawing.Size(53, 12)
        Me.lblRY.TabIndex = 92
        Me.lblRY.Text = "入院日期"
        '
        'lblRYCS
        '
        Me.lblRYCS.AutoSize = True
        Me.lblRYCS.Location = New System.Drawing.Point(623, 81)
        Me.lblRYCS.Name = "lblRYCS"
        Me.lblRYCS.Size = New System.Drawing.Size(53, 12)
        Me.lblRYCS.TabIndex = 94
        Me.lblRYCS.Text = "入院次数"
        '
        'txtRYCS
        '
        Me.txtRYCS.BackColor = System.Drawing.SystemColors.Window
        Me.txtRYCS.Location = New System.Drawing.Point(682, 77)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(50, 21)
        Me.txtRYCS.TabIndex = 95
        Me.txtRYCS.Text = "1"
        Me.txtRYCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAds
        '
        Me.lblAds.AutoSize = True
        Me.lblAds.Location = New System.Drawing.Point(235, 108)
        Me.lblAds.Name = "lblAds"
        Me.lblAds.Size = New System.Drawing.Size(29, 12)
        Me.lblAds.TabIndex = 96
        Me.lblAds.Text = "住址"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(564, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 117
        Me.Label12.Text = "帐户余额"
        '
        'txtAds
        '
        Me.txtAds.BackColor = System.Drawing.SystemColors.Window
        Me.txtAds.Location = New System.Drawing.Point(270, 104)
        Me.txtAds.Name = "txtAds"
        Me.txtAds.ReadOnly = True
        Me.txtAds.Size = New System.Drawing.Size(194, 21)
        Me.txtAds.TabIndex = 97
        '
        'lblRYKS
        '
        Me.lblRYKS.AutoSize = True
        Me.lblRYKS.Location = New System.Drawing.Point(6, 108)
        Me.lblRYKS.Name = "lblRYKS"
        Me.lblRYKS.Size = New System.Drawing.Size(29, 12)
        Me.lblRYKS.TabIndex = 98
        Me.lblRYKS.Text = "科室"
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(623, 23)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.Size = New System.Drawing.Size(109, 21)
        Me.txtZHYE.TabIndex = 116
        Me.txtZHYE.Text = "0"
        '
        'txtKS
        '
        Me.txtKS.BackColor = System.Drawing.SystemColors.Window
        Me.txtKS.Location = New System.Drawing.Point(62, 104)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.ReadOnly = True
        Me.txtKS.Size = New System.Drawing.Size(72, 21)
        Me.txtKS.TabIndex = 99
        '
        'lblRYBF
        '
        Me.lblRYBF.AutoSize = True
        Me.lblRYBF.Location = New System.Drawing.Point(140, 108)
        Me.lblRYBF.Name = "lblRYBF"
        Me.lblRYBF.Size = New System.Drawing.Size(29, 12)
        Me.lblRYBF.TabIndex = 101
        Me.lblRYBF.Text = "病房"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 113
        Me.Label11.Text = "发票号"
        '
        'txtRYBF
        '
        Me.txtRYBF.BackColor = System.Drawing.SystemColors.Window
        Me.txtRYBF.Location = New System.Drawing.Point(175, 104)
        Me.txtRYBF.Name = "txtRYBF"
        Me.txtRYBF.ReadOnly = True
        Me.txtRYBF.Size = New System.Drawing.Size(54, 21)
        Me.txtRYBF.TabIndex = 102
        '
        'txtRYLB
        '
        Me.txtRYLB.Location = New System.Drawing.Point(442, 50)
        Me.txtRYLB.Name = "txtRYLB"
        Me.txtRYLB.ReadOnly = True
        Me.txtRYLB.Size = New System.Drawing.Size(116, 21)
        Me.txtRYLB.TabIndex = 118
        '
        'lblYJYE
        '
        Me.lblYJYE.AutoSize = True
        Me.lblYJYE.Location = New System.Drawing.Point(470, 108)
        Me.lblYJYE.Name = "lblYJYE"
        Me.lblYJYE.Size = New System.Drawing.Size(53, 12)
        Me.lblYJYE.TabIndex = 105
        Me.lblYJYE.Text = "出院原因"
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(534, 22)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 109
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'cboCYYY
        '
        Me.cboCYYY.FormattingEnabled = True
        Me.cboCYYY.Items.AddRange(New Object() {"01-治愈", "02-好转", "03-未愈", "04-死亡(24小时以内)", "05-死亡(24-48小时)", "06-死亡(48小时后)", "99-其它"})
        Me.cboCYYY.Location = New System.Drawing.Point(529, 104)
        Me.cboCYYY.Name = "cboCYYY"
        Me.cboCYYY.Size = New System.Drawing.Size(88, 20)
        Me.cboCYYY.TabIndex = 106
        '
        'dtpCYRQ
        '
        Me.dtpCYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCYRQ.Location = New System.Drawing.Point(529, 77)
        Me.dtpCYRQ.Name = "dtpCYRQ"
        Me.dtpCYRQ.Size = New System.Drawing.Size(88, 21)
        Me.dtpCYRQ.TabIndex = 79
        '
        'txtFPH
        '
        Me.txtFPH.Location = New System.Drawing.Point(62, 50)
        Me.txtFPH.Name = "txtFPH"
        Me.txtFPH.Size = New System.Drawing.Size(117, 21)
        Me.txtFPH.TabIndex = 103
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(623, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "患者类别"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(383, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "出院诊断"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(470, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "出院日期"
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(62, 23)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(94, 21)
        Me.txtZYH.TabIndex = 77
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(442, 23)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(98, 21)
        Me.txtJBMC.TabIndex = 91
        '
        'txtHZLB
        '
        Me.txtHZLB.BackColor = System.Drawing.SystemColors.Window
        Me.txtHZLB.Location = New System.Drawing.Point(682, 104)
        Me.txtHZLB.Name = "txtHZLB"
        Me.txtHZLB.ReadOnly = True
        Me.txtHZLB.Size = New System.Drawing.Size(50, 21)
        Me.txtHZLB.TabIndex = 108
        Me.txtHZLB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(598, 312)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(79, 23)
        Me.btnQD.TabIndex = 82
        Me.btnQD.Text = "签到"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'txtJZJ
        '
        Me.txtJZJ.Location = New System.Drawing.Point(519, 22)
        Me.txtJZJ.Name = "txtJZJ"
        Me.txtJZJ.Size = New System.Drawing.Size(67, 21)
        Me.txtJZJ.TabIndex = 7
        Me.txtJZJ.Text = "0"
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(454, 92)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(290, 174)
        Me.dgvJB.TabIndex = 144
        Me.dgvJB.Visible = False
        '
        'btnPrint_JM
        '
        Me.btnPrint_JM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint_JM.Location = New System.Drawing.Point(427, 312)
        Me.btnPrint_JM.Name = "btnPrint_JM"
        Me.btnPrint_JM.Size = New System.Drawing.Size(79, 23)
        Me.btnPrint_JM.TabIndex = 145
        Me.btnPrint_JM.Text = "居民结算单"
        Me.btnPrint_JM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint_JM.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(138, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "帐户"
        '
        'txtGWY
        '
        Me.txtGWY.Location = New System.Drawing.Point(668, 22)
        Me.txtGWY.Name = "txtGWY"
        Me.txtGWY.Size = New System.Drawing.Size(64, 21)
        Me.txtGWY.TabIndex = 3
        Me.txtGWY.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(113, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 110
        Me.Label10.Text = "医疗类别"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(592, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "公务员补助"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "总金额"
        '
        'txtHJ
        '
        Me.txtHJ.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtHJ.ForeColor = System.Drawing.Color.Red
        Me.txtHJ.Location = New System.Drawing.Point(60, 21)
        Me.txtHJ.Name = "txtHJ"
        Me.txtHJ.Size = New System.Drawing.Size(71, 23)
        Me.txtHJ.TabIndex = 3
        Me.txtHJ.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkZZ)
        Me.GroupBox2.Controls.Add(Me.chkZSPT)
        Me.GroupBox2.Controls.Add(Me.chkZTJS)
        Me.GroupBox2.Controls.Add(Me.chkZHZF)
        Me.GroupBox2.Controls.Add(Me.txtGRBH)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.txtYLZL)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtXJ)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtZH)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtJZJ)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtTC)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtGWY)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtHJ)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cboYLLB)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 194)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(748, 80)
        Me.GroupBox2.TabIndex = 143
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "结算"
        '
        'chkZZ
        '
        Me.chkZZ.AutoSize = True
        Me.chkZZ.Location = New System.Drawing.Point(507, 52)
        Me.chkZZ.Name = "chkZZ"
        Me.chkZZ.Size = New System.Drawing.Size(48, 16)
        Me.chkZZ.TabIndex = 114
        Me.chkZZ.Text = "转诊"
        Me.chkZZ.UseVisualStyleBackColor = True
        '
        'chkZSPT
        '
        Me.chkZSPT.AutoSize = True
        Me.chkZSPT.Location = New System.Drawing.Point(431, 52)
        Me.chkZSPT.Name = "chkZSPT"
        Me.chkZSPT.Size = New System.Drawing.Size(72, 16)
        Me.chkZSPT.TabIndex = 113
        Me.chkZSPT.Text = "转省平台"
        Me.chkZSPT.UseVisualStyleBackColor = True
        '
        'chkZTJS
        '
        Me.chkZTJS.AutoSize = True
        Me.chkZTJS.Location = New System.Drawing.Point(361, 52)
        Me.chkZTJS.Name = "chkZTJS"
        Me.chkZTJS.Size = New System.Drawing.Size(72, 16)
        Me.chkZTJS.TabIndex = 112
        Me.chkZTJS.Text = "中途结算"
        Me.chkZTJS.UseVisualStyleBackColor = True
        '
        'chkZHZF
        '
        Me.chkZHZF.AutoSize = True
        Me.chkZHZF.Location = New System.Drawing.Point(283, 52)
        Me.chkZHZF.Name = "chkZHZF"
        Me.chkZHZF.Size = New System.Drawing.Size(72, 16)
        Me.chkZHZF.TabIndex = 111
        Me.chkZHZF.Text = "帐户支付"
        Me.chkZHZF.UseVisualStyleBackColor = True
        '
        'txtGRBH
        '
        Me.txtGRBH.Location = New System.Drawing.Point(622, 50)
        Me.txtGRBH.Name = "txtGRBH"
        Me.txtGRBH.ReadOnly = True
        Me.txtGRBH.Size = New System.Drawing.Size(110, 21)
        Me.txtGRBH.TabIndex = 73
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(561, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "个人编号"
        '
        'txtYLZL
        '
        Me.txtYLZL.Location = New System.Drawing.Point(60, 50)
        Me.txtYLZL.Name = "txtYLZL"
        Me.txtYLZL.Size = New System.Drawing.Size(48, 21)
        Me.txtYLZL.TabIndex = 12
        Me.txtYLZL.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "低保报销"
        '
        'txtXJ
        '
        Me.txtXJ.Location = New System.Drawing.Point(392, 22)
        Me.txtXJ.Name = "txtXJ"
        Me.txtXJ.Size = New System.Drawing.Size(52, 21)
        Me.txtXJ.TabIndex = 11
        Me.txtXJ.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(354, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "现金"
        '
        'txtZH
        '
        Me.txtZH.Location = New System.Drawing.Point(173, 22)
        Me.txtZH.Name = "txtZH"
        Me.txtZH.Size = New System.Drawing.Size(64, 21)
        Me.txtZH.TabIndex = 9
        Me.txtZH.Text = "0"
        '
        'btnPrint_zg
        '
        Me.btnPrint_zg.Location = New System.Drawing.Point(513, 312)
        Me.btnPrint_zg.Name = "btnPrint_zg"
        Me.btnPrint_zg.Size = New System.Drawing.Size(79, 23)
        Me.btnPrint_zg.TabIndex = 152
        Me.btnPrint_zg.Text = "职工结算单"
        Me.btnPrint_zg.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbBank, Me.ToolStripStatusLabel1, Me.tsbJD})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 408)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(774, 23)
        Me.StatusStrip1.TabIndex = 153
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsbBank
        '
        Me.tsbBank.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmGZKK})
        Me.tsbBank.Image = CType(resources.GetObject("tsbBank.Image"), System.Drawing.Image)
        Me.tsbBank.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBank.Name = "tsbBank"
        Me.tsbBank.Size = New System.Drawing.Size(85, 21)
        Me.tsbBank.Text = "银行业务"
        '
        'tsmGZKK
        '
        Me.tsmGZKK.Name = "tsmGZKK"
        Me.tsmGZKK.Size = New System.Drawing.Size(148, 22)
        Me.tsmGZKK.Text = "个人账户扣款"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(35, 18)
        Me.ToolStripStatusLabel1.Text = "进度:"
        '
        'tsbJD
        '
        Me.tsbJD.Name = "tsbJD"
        Me.tsbJD.Size = New System.Drawing.Size(100, 17)
        '
        'FrmLY_CYJS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(774, 431)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnPrint_zg)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbWK)
        Me.Controls.Add(Me.btnJSCX)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnYJS)
        Me.Controls.Add(Me.btnJS)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnQD)
        Me.Controls.Add(Me.btnPrint_JM)
        Me.Controls.Add(Me.GroupBox2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLY_CYJS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医保出院结算"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbWK As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYK As System.Windows.Forms.RadioButton
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents rdbSFZH As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGRBH As System.Windows.Forms.RadioButton
    Friend WithEvents txtSFZH As System.Windows.Forms.TextBox
    Friend WithEvents btnJSCX As System.Windows.Forms.Button
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents btnYJS As System.Windows.Forms.Button
    Friend WithEvents btnJS As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtXB As System.Windows.Forms.TextBox
    Friend WithEvents txtTC As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboYLLB As System.Windows.Forms.ComboBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtYBKH As System.Windows.Forms.TextBox
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents txtYBXM As System.Windows.Forms.TextBox
    Friend WithEvents lblCS As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblRY As System.Windows.Forms.Label
    Friend WithEvents lblRYCS As System.Windows.Forms.Label
    Friend WithEvents txtRYCS As System.Windows.Forms.TextBox
    Friend WithEvents lblAds As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAds As System.Windows.Forms.TextBox
    Friend WithEvents lblRYKS As System.Windows.Forms.Label
    Friend WithEvents txtZHYE As System.Windows.Forms.TextBox
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents lblRYBF As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtRYBF As System.Windows.Forms.TextBox
    Friend WithEvents txtRYLB As System.Windows.Forms.TextBox
    Friend WithEvents lblYJYE As System.Windows.Forms.Label
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents cboCYYY As System.Windows.Forms.ComboBox
    Friend WithEvents dtpCYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFPH As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents txtHZLB As System.Windows.Forms.TextBox
    Friend WithEvents txtJZJ As System.Windows.Forms.TextBox
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents btnPrint_JM As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtGWY As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtHJ As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkZTJS As System.Windows.Forms.CheckBox
    Friend WithEvents chkZHZF As System.Windows.Forms.CheckBox
    Friend WithEvents txtGRBH As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtYLZL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtXJ As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtZH As System.Windows.Forms.TextBox
    Friend WithEvents chkZSPT As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint_zg As System.Windows.Forms.Button
    Friend WithEvents chkZZ As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tsbBank As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsmGZKK As System.Windows.Forms.ToolStripMenuItem
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLY_ZYDJ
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLY_ZYDJ))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkZSPT = New System.Windows.Forms.CheckBox
        Me.txtGRBH = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtRYLB = New System.Windows.Forms.TextBox
        Me.txtYBXM = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnJB = New System.Windows.Forms.Button
        Me.txtZHYE = New System.Windows.Forms.TextBox
        Me.txtKS = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtSex = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtRYCS = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtYSXM = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtYSDM = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCWH = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtJBMC = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtJBBM = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboYLLB = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnCX = New System.Windows.Forms.Button
        Me.txtZYH = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.rdbYK = New System.Windows.Forms.RadioButton
        Me.btnDJCX = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.dgvJB = New System.Windows.Forms.DataGridView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdbWK = New System.Windows.Forms.RadioButton
        Me.btnZYDJ = New System.Windows.Forms.Button
        Me.btnRead = New System.Windows.Forms.Button
        Me.txtOut = New System.Windows.Forms.TextBox
        Me.grbWK = New System.Windows.Forms.GroupBox
        Me.btnQD = New System.Windows.Forms.Button
        Me.rdbSFZH = New System.Windows.Forms.RadioButton
        Me.rdbGRBH = New System.Windows.Forms.RadioButton
        Me.txtSFZH = New System.Windows.Forms.TextBox
        Me.btnEdit = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.grbWK.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkZSPT)
        Me.GroupBox1.Controls.Add(Me.txtGRBH)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtRYLB)
        Me.GroupBox1.Controls.Add(Me.txtYBXM)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.dtpCSRQ)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.btnJB)
        Me.GroupBox1.Controls.Add(Me.txtZHYE)
        Me.GroupBox1.Controls.Add(Me.txtKS)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtAge)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtSex)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtRYCS)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtBZ)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtYSXM)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtYSDM)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtCWH)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtJBMC)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtJBBM)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.dtpRYRQ)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cboYLLB)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnCX)
        Me.GroupBox1.Controls.Add(Me.txtZYH)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(590, 210)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        '
        'chkZSPT
        '
        Me.chkZSPT.AutoSize = True
        Me.chkZSPT.Location = New System.Drawing.Point(409, 186)
        Me.chkZSPT.Name = "chkZSPT"
        Me.chkZSPT.Size = New System.Drawing.Size(72, 16)
        Me.chkZSPT.TabIndex = 75
        Me.chkZSPT.Text = "转省平台"
        Me.chkZSPT.UseVisualStyleBackColor = True
        '
        'txtGRBH
        '
        Me.txtGRBH.Location = New System.Drawing.Point(265, 159)
        Me.txtGRBH.Name = "txtGRBH"
        Me.txtGRBH.ReadOnly = True
        Me.txtGRBH.Size = New System.Drawing.Size(138, 21)
        Me.txtGRBH.TabIndex = 71
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(203, 163)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 70
        Me.Label19.Text = "个人编号"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(206, 189)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 69
        Me.Label20.Text = "人员类别"
        '
        'txtRYLB
        '
        Me.txtRYLB.Location = New System.Drawing.Point(265, 185)
        Me.txtRYLB.Name = "txtRYLB"
        Me.txtRYLB.ReadOnly = True
        Me.txtRYLB.Size = New System.Drawing.Size(138, 21)
        Me.txtRYLB.TabIndex = 68
        '
        'txtYBXM
        '
        Me.txtYBXM.Location = New System.Drawing.Point(84, 184)
        Me.txtYBXM.Name = "txtYBXM"
        Me.txtYBXM.ReadOnly = True
        Me.txtYBXM.Size = New System.Drawing.Size(113, 21)
        Me.txtYBXM.TabIndex = 65
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(22, 188)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "医保姓名"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(409, 135)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "帐户余额"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.Location = New System.Drawing.Point(84, 76)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(113, 21)
        Me.dtpCSRQ.TabIndex = 52
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(22, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "出生日期"
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(173, 102)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 50
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(468, 131)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.Size = New System.Drawing.Size(113, 21)
        Me.txtZHYE.TabIndex = 60
        Me.txtZHYE.Text = "0"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(468, 22)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(113, 21)
        Me.txtKS.TabIndex = 45
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(433, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 44
        Me.Label14.Text = "科室"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(468, 103)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(113, 21)
        Me.txtAge.TabIndex = 43
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(433, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "年龄"
        '
        'txtSex
        '
        Me.txtSex.Location = New System.Drawing.Point(265, 50)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.Size = New System.Drawing.Size(138, 21)
        Me.txtSex.TabIndex = 41
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(203, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "性别"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(84, 50)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(113, 21)
        Me.txtName.TabIndex = 39
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(46, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "姓名"
        '
        'txtRYCS
        '
        Me.txtRYCS.Location = New System.Drawing.Point(265, 131)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(138, 21)
        Me.txtRYCS.TabIndex = 37
        Me.txtRYCS.Text = "1"
        Me.txtRYCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(203, 135)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "入院次数"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(265, 103)
        Me.txtBZ.Name = "txtBZ"
        Me.txtBZ.Size = New System.Drawing.Size(138, 21)
        Me.txtBZ.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(203, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "多 病 种"
        '
        'txtYSXM
        '
        Me.txtYSXM.Location = New System.Drawing.Point(468, 76)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(113, 21)
        Me.txtYSXM.TabIndex = 29
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(409, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "医生姓名"
        '
        'txtYSDM
        '
        Me.txtYSDM.Location = New System.Drawing.Point(265, 76)
        Me.txtYSDM.Name = "txtYSDM"
        Me.txtYSDM.Size = New System.Drawing.Size(138, 21)
        Me.txtYSDM.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(203, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "医生代码"
        '
        'txtCWH
        '
        Me.txtCWH.Location = New System.Drawing.Point(468, 50)
        Me.txtCWH.Name = "txtCWH"
        Me.txtCWH.Size = New System.Drawing.Size(113, 21)
        Me.txtCWH.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(421, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "床位号"
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(84, 131)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(113, 21)
        Me.txtJBMC.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(22, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "疾病名称"
        '
        'txtJBBM
        '
        Me.txtJBBM.Location = New System.Drawing.Point(84, 103)
        Me.txtJBBM.Name = "txtJBBM"
        Me.txtJBBM.Size = New System.Drawing.Size(93, 21)
        Me.txtJBBM.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "疾病编码"
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(265, 22)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(138, 21)
        Me.dtpRYRQ.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(203, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "入院日期"
        '
        'cboYLLB
        '
        Me.cboYLLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLLB.FormattingEnabled = True
        Me.cboYLLB.Items.AddRange(New Object() {"21-普通住院", "23-转省平台住院", "26-转省内住院", "27-转省外就医", "28-单病种住院", "29-无责任人意外伤害", "52-生育住院", "99-所有类别"})
        Me.cboYLLB.Location = New System.Drawing.Point(84, 158)
        Me.cboYLLB.Name = "cboYLLB"
        Me.cboYLLB.Size = New System.Drawing.Size(113, 20)
        Me.cboYLLB.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "医疗类别"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(176, 21)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(24, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(84, 22)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(93, 21)
        Me.txtZYH.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "住 院 号"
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
        'btnDJCX
        '
        Me.btnDJCX.Image = CType(resources.GetObject("btnDJCX.Image"), System.Drawing.Image)
        Me.btnDJCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDJCX.Location = New System.Drawing.Point(337, 280)
        Me.btnDJCX.Name = "btnDJCX"
        Me.btnDJCX.Size = New System.Drawing.Size(84, 23)
        Me.btnDJCX.TabIndex = 57
        Me.btnDJCX.Text = "登记撤消"
        Me.btnDJCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDJCX.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(517, 280)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 23)
        Me.btnClose.TabIndex = 58
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(96, 134)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(319, 151)
        Me.dgvJB.TabIndex = 60
        Me.dgvJB.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdbWK)
        Me.GroupBox2.Controls.Add(Me.rdbYK)
        Me.GroupBox2.Location = New System.Drawing.Point(36, 228)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(115, 46)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "读卡"
        '
        'rdbWK
        '
        Me.rdbWK.AutoSize = True
        Me.rdbWK.Checked = True
        Me.rdbWK.Location = New System.Drawing.Point(59, 22)
        Me.rdbWK.Name = "rdbWK"
        Me.rdbWK.Size = New System.Drawing.Size(47, 16)
        Me.rdbWK.TabIndex = 53
        Me.rdbWK.TabStop = True
        Me.rdbWK.Text = "无卡"
        Me.rdbWK.UseVisualStyleBackColor = True
        '
        'btnZYDJ
        '
        Me.btnZYDJ.Image = CType(resources.GetObject("btnZYDJ.Image"), System.Drawing.Image)
        Me.btnZYDJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZYDJ.Location = New System.Drawing.Point(247, 280)
        Me.btnZYDJ.Name = "btnZYDJ"
        Me.btnZYDJ.Size = New System.Drawing.Size(84, 23)
        Me.btnZYDJ.TabIndex = 55
        Me.btnZYDJ.Text = "住院登记"
        Me.btnZYDJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZYDJ.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(157, 280)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(84, 23)
        Me.btnRead.TabIndex = 62
        Me.btnRead.Text = "读卡(&R)"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(12, 309)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(589, 63)
        Me.txtOut.TabIndex = 63
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.btnQD)
        Me.grbWK.Controls.Add(Me.rdbSFZH)
        Me.grbWK.Controls.Add(Me.rdbGRBH)
        Me.grbWK.Controls.Add(Me.txtSFZH)
        Me.grbWK.Location = New System.Drawing.Point(157, 228)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(445, 46)
        Me.grbWK.TabIndex = 72
        Me.grbWK.TabStop = False
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(360, 19)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(79, 23)
        Me.btnQD.TabIndex = 83
        Me.btnQD.Text = "签到"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'rdbSFZH
        '
        Me.rdbSFZH.AutoSize = True
        Me.rdbSFZH.Checked = True
        Me.rdbSFZH.Location = New System.Drawing.Point(85, 22)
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
        Me.rdbGRBH.Location = New System.Drawing.Point(8, 22)
        Me.rdbGRBH.Name = "rdbGRBH"
        Me.rdbGRBH.Size = New System.Drawing.Size(71, 16)
        Me.rdbGRBH.TabIndex = 68
        Me.rdbGRBH.Text = "个人编号"
        Me.rdbGRBH.UseVisualStyleBackColor = True
        '
        'txtSFZH
        '
        Me.txtSFZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSFZH.Location = New System.Drawing.Point(162, 20)
        Me.txtSFZH.Name = "txtSFZH"
        Me.txtSFZH.Size = New System.Drawing.Size(167, 21)
        Me.txtSFZH.TabIndex = 67
        '
        'btnEdit
        '
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(427, 280)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(84, 23)
        Me.btnEdit.TabIndex = 73
        Me.btnEdit.Text = "登记修改"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'FrmLY_ZYDJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(617, 374)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.grbWK)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnDJCX)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnZYDJ)
        Me.Controls.Add(Me.btnRead)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLY_ZYDJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医保入院"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtYBXM As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents txtZHYE As System.Windows.Forms.TextBox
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
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtYSXM As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtYSDM As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCWH As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJBBM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboYLLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdbYK As System.Windows.Forms.RadioButton
    Friend WithEvents btnDJCX As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbWK As System.Windows.Forms.RadioButton
    Friend WithEvents btnZYDJ As System.Windows.Forms.Button
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtRYLB As System.Windows.Forms.TextBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents rdbSFZH As System.Windows.Forms.RadioButton
    Friend WithEvents rdbGRBH As System.Windows.Forms.RadioButton
    Friend WithEvents txtSFZH As System.Windows.Forms.TextBox
    Friend WithEvents txtGRBH As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkZSPT As System.Windows.Forms.CheckBox
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
End Class

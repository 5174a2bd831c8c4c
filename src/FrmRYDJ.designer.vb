<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRYDJ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRYDJ))
        Me.txtSFZH = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtNHXM = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtJYLSH = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.txtZHYE = New System.Windows.Forms.TextBox()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRYCS = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtBZ = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtYSXM = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtYSDM = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCWH = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtJBBM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboRYLB = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.btnZYDJ = New System.Windows.Forms.Button()
        Me.cboRYZT = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cboJZLB = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnRYSJ = New System.Windows.Forms.Button()
        Me.txtGRBM = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSFZH
        '
        Me.txtSFZH.Location = New System.Drawing.Point(410, 183)
        Me.txtSFZH.Name = "txtSFZH"
        Me.txtSFZH.ReadOnly = True
        Me.txtSFZH.Size = New System.Drawing.Size(146, 21)
        Me.txtSFZH.TabIndex = 42
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtState)
        Me.GroupBox1.Controls.Add(Me.txtSFZH)
        Me.GroupBox1.Controls.Add(Me.txtGRBM)
        Me.GroupBox1.Controls.Add(Me.txtNHXM)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtJYLSH)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.btnCX)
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
        Me.GroupBox1.Controls.Add(Me.cboRYLB)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtZYH)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(578, 221)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(408, 161)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "状态"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(16, 186)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "个人编码"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(443, 157)
        Me.txtState.Name = "txtState"
        Me.txtState.ReadOnly = True
        Me.txtState.Size = New System.Drawing.Size(113, 21)
        Me.txtState.TabIndex = 37
        '
        'txtNHXM
        '
        Me.txtNHXM.Location = New System.Drawing.Point(265, 183)
        Me.txtNHXM.Name = "txtNHXM"
        Me.txtNHXM.ReadOnly = True
        Me.txtNHXM.Size = New System.Drawing.Size(137, 21)
        Me.txtNHXM.TabIndex = 41
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(206, 187)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "农合姓名"
        '
        'txtJYLSH
        '
        Me.txtJYLSH.Location = New System.Drawing.Point(265, 157)
        Me.txtJYLSH.Name = "txtJYLSH"
        Me.txtJYLSH.ReadOnly = True
        Me.txtJYLSH.Size = New System.Drawing.Size(137, 21)
        Me.txtJYLSH.TabIndex = 35
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(206, 161)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "交 易 号"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(176, 21)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(24, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(408, 134)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "余额"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.Location = New System.Drawing.Point(75, 76)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(122, 21)
        Me.dtpCSRQ.TabIndex = 14
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "出生日期"
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(176, 102)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 21
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(443, 130)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.Size = New System.Drawing.Size(113, 21)
        Me.txtZHYE.TabIndex = 31
        Me.txtZHYE.Text = "0"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(443, 22)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(113, 21)
        Me.txtKS.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(408, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "科室"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(443, 103)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(113, 21)
        Me.txtAge.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(408, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "年龄"
        '
        'txtSex
        '
        Me.txtSex.Location = New System.Drawing.Point(265, 49)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.Size = New System.Drawing.Size(137, 21)
        Me.txtSex.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(206, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "患者性别"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(75, 49)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(122, 21)
        Me.txtName.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "患者姓名"
        '
        'txtRYCS
        '
        Me.txtRYCS.Location = New System.Drawing.Point(265, 130)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(137, 21)
        Me.txtRYCS.TabIndex = 29
        Me.txtRYCS.Text = "1"
        Me.txtRYCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(206, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "入院次数"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(265, 103)
        Me.txtBZ.Name = "txtBZ"
        Me.txtBZ.Size = New System.Drawing.Size(137, 21)
        Me.txtBZ.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(206, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "多 病 种"
        '
        'txtYSXM
        '
        Me.txtYSXM.Location = New System.Drawing.Point(443, 76)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(113, 21)
        Me.txtYSXM.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(408, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "医生"
        '
        'txtYSDM
        '
        Me.txtYSDM.Location = New System.Drawing.Point(265, 76)
        Me.txtYSDM.Name = "txtYSDM"
        Me.txtYSDM.Size = New System.Drawing.Size(137, 21)
        Me.txtYSDM.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(206, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "医生代码"
        '
        'txtCWH
        '
        Me.txtCWH.Location = New System.Drawing.Point(443, 49)
        Me.txtCWH.Name = "txtCWH"
        Me.txtCWH.Size = New System.Drawing.Size(113, 21)
        Me.txtCWH.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(408, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "床号"
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(75, 130)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(122, 21)
        Me.txtJBMC.TabIndex = 27
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "疾病名称"
        '
        'txtJBBM
        '
        Me.txtJBBM.Location = New System.Drawing.Point(75, 103)
        Me.txtJBBM.Name = "txtJBBM"
        Me.txtJBBM.Size = New System.Drawing.Size(102, 21)
        Me.txtJBBM.TabIndex = 20
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "疾病编码"
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(265, 22)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(137, 21)
        Me.dtpRYRQ.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(206, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "入院日期"
        '
        'cboRYLB
        '
        Me.cboRYLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRYLB.FormattingEnabled = True
        Me.cboRYLB.Items.AddRange(New Object() {"普通", "家庭病床"})
        Me.cboRYLB.Location = New System.Drawing.Point(75, 157)
        Me.cboRYLB.Name = "cboRYLB"
        Me.cboRYLB.Size = New System.Drawing.Size(122, 20)
        Me.cboRYLB.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "入院类别"
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(75, 22)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(102, 21)
        Me.txtZYH.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "住 院 号"
        '
        'btnEdit
        '
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(407, 241)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(79, 23)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "入院修改"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(599, 241)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(12, 268)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.ReadOnly = True
        Me.txtOut.Size = New System.Drawing.Size(578, 58)
        Me.txtOut.TabIndex = 5
        '
        'dgvJB
        '
        Me.dgvJB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(596, 32)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(274, 184)
        Me.dgvJB.TabIndex = 1
        Me.dgvJB.Visible = False
        '
        'btnZYDJ
        '
        Me.btnZYDJ.Image = CType(resources.GetObject("btnZYDJ.Image"), System.Drawing.Image)
        Me.btnZYDJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZYDJ.Location = New System.Drawing.Point(322, 241)
        Me.btnZYDJ.Name = "btnZYDJ"
        Me.btnZYDJ.Size = New System.Drawing.Size(79, 23)
        Me.btnZYDJ.TabIndex = 2
        Me.btnZYDJ.Text = "入院登记"
        Me.btnZYDJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZYDJ.UseVisualStyleBackColor = True
        '
        'cboRYZT
        '
        Me.cboRYZT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRYZT.FormattingEnabled = True
        Me.cboRYZT.Items.AddRange(New Object() {"1-危", "2-急", "3-一般", "9-其他"})
        Me.cboRYZT.Location = New System.Drawing.Point(238, 242)
        Me.cboRYZT.Name = "cboRYZT"
        Me.cboRYZT.Size = New System.Drawing.Size(78, 20)
        Me.cboRYZT.TabIndex = 84
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(179, 246)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 83
        Me.Label21.Text = "入院状态"
        '
        'cboJZLB
        '
        Me.cboJZLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJZLB.FormattingEnabled = True
        Me.cboJZLB.Items.AddRange(New Object() {"2-住院", "5-正常分娩", "9-其它"})
        Me.cboJZLB.Location = New System.Drawing.Point(87, 242)
        Me.cboJZLB.Name = "cboJZLB"
        Me.cboJZLB.Size = New System.Drawing.Size(86, 20)
        Me.cboJZLB.TabIndex = 82
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(28, 246)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 81
        Me.Label22.Text = "就诊类型"
        '
        'btnRYSJ
        '
        Me.btnRYSJ.Image = CType(resources.GetObject("btnRYSJ.Image"), System.Drawing.Image)
        Me.btnRYSJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRYSJ.Location = New System.Drawing.Point(492, 241)
        Me.btnRYSJ.Name = "btnRYSJ"
        Me.btnRYSJ.Size = New System.Drawing.Size(101, 23)
        Me.btnRYSJ.TabIndex = 85
        Me.btnRYSJ.Text = "修改入院时间"
        Me.btnRYSJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRYSJ.UseVisualStyleBackColor = True
        '
        'txtGRBM
        '
        Me.txtGRBM.Location = New System.Drawing.Point(75, 183)
        Me.txtGRBM.Name = "txtGRBM"
        Me.txtGRBM.Size = New System.Drawing.Size(122, 21)
        Me.txtGRBM.TabIndex = 39
        '
        'FrmRYDJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 338)
        Me.Controls.Add(Me.btnRYSJ)
        Me.Controls.Add(Me.cboRYZT)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cboJZLB)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.btnZYDJ)
        Me.Name = "FrmRYDJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "住院登记"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSFZH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNHXM As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtJYLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnCX As System.Windows.Forms.Button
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
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents btnZYDJ As System.Windows.Forms.Button
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboRYZT As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboJZLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnRYSJ As System.Windows.Forms.Button
    Friend WithEvents txtGRBM As System.Windows.Forms.TextBox
End Class

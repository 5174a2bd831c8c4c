<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCYJS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCYJS))
        Me.btnCX = New System.Windows.Forms.Button()
        Me.btnCYJS = New System.Windows.Forms.Button()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtGRBM = New System.Windows.Forms.TextBox()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.txtYBXM = New System.Windows.Forms.TextBox()
        Me.lblCS = New System.Windows.Forms.Label()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblRY = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblRYCS = New System.Windows.Forms.Label()
        Me.txtRYCS = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.lblAds = New System.Windows.Forms.Label()
        Me.txtAds = New System.Windows.Forms.TextBox()
        Me.btnJSCX = New System.Windows.Forms.Button()
        Me.lblRYKS = New System.Windows.Forms.Label()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.lblYJYE = New System.Windows.Forms.Label()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.cboCYQK = New System.Windows.Forms.ComboBox()
        Me.dtpCYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnYJS = New System.Windows.Forms.Button()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        Me.btnCYBL = New System.Windows.Forms.Button()
        Me.timerDJ = New System.Windows.Forms.Timer(Me.components)
        Me.btnQXCY = New System.Windows.Forms.Button()
        Me.timerSFYL = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtZFFY = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtBCFY = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtHJ = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnCYSJ = New System.Windows.Forms.Button()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(169, 19)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(26, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'btnCYJS
        '
        Me.btnCYJS.Image = CType(resources.GetObject("btnCYJS.Image"), System.Drawing.Image)
        Me.btnCYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCYJS.Location = New System.Drawing.Point(182, 230)
        Me.btnCYJS.Name = "btnCYJS"
        Me.btnCYJS.Size = New System.Drawing.Size(79, 23)
        Me.btnCYJS.TabIndex = 4
        Me.btnCYJS.Text = "出院结算"
        Me.btnCYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCYJS.UseVisualStyleBackColor = True
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(68, 74)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(127, 21)
        Me.dtpRYRQ.TabIndex = 127
        '
        'dgvJB
        '
        Me.dgvJB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(12, 259)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(376, 111)
        Me.dgvJB.TabIndex = 10
        Me.dgvJB.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "个人编码"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(374, 230)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(79, 23)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "打印凭证"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "住 院 号"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(201, 24)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(53, 12)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "患者姓名"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Location = New System.Drawing.Point(260, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(69, 21)
        Me.txtName.TabIndex = 84
        '
        'txtGRBM
        '
        Me.txtGRBM.Location = New System.Drawing.Point(68, 47)
        Me.txtGRBM.Name = "txtGRBM"
        Me.txtGRBM.Size = New System.Drawing.Size(127, 21)
        Me.txtGRBM.TabIndex = 122
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.SystemColors.Window
        Me.txtSex.Location = New System.Drawing.Point(335, 20)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(41, 21)
        Me.txtSex.TabIndex = 87
        '
        'txtYBXM
        '
        Me.txtYBXM.Location = New System.Drawing.Point(441, 19)
        Me.txtYBXM.Name = "txtYBXM"
        Me.txtYBXM.ReadOnly = True
        Me.txtYBXM.Size = New System.Drawing.Size(83, 21)
        Me.txtYBXM.TabIndex = 120
        '
        'lblCS
        '
        Me.lblCS.AutoSize = True
        Me.lblCS.Location = New System.Drawing.Point(382, 105)
        Me.lblCS.Name = "lblCS"
        Me.lblCS.Size = New System.Drawing.Size(53, 12)
        Me.lblCS.TabIndex = 89
        Me.lblCS.Text = "患者年龄"
        '
        'txtAge
        '
        Me.txtAge.BackColor = System.Drawing.SystemColors.Window
        Me.txtAge.Location = New System.Drawing.Point(441, 100)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(83, 21)
        Me.txtAge.TabIndex = 90
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(382, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 119
        Me.Label18.Text = "农合姓名"
        '
        'lblRY
        '
        Me.lblRY.AutoSize = True
        Me.lblRY.Location = New System.Drawing.Point(9, 78)
        Me.lblRY.Name = "lblRY"
        Me.lblRY.Size = New System.Drawing.Size(53, 12)
        Me.lblRY.TabIndex = 92
        Me.lblRY.Text = "入院日期"
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(459, 230)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 23)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblRYCS
        '
        Me.lblRYCS.AutoSize = True
        Me.lblRYCS.Location = New System.Drawing.Point(382, 78)
        Me.lblRYCS.Name = "lblRYCS"
        Me.lblRYCS.Size = New System.Drawing.Size(53, 12)
        Me.lblRYCS.TabIndex = 94
        Me.lblRYCS.Text = "入院次数"
        '
        'txtRYCS
        '
        Me.txtRYCS.BackColor = System.Drawing.SystemColors.Window
        Me.txtRYCS.Location = New System.Drawing.Point(441, 73)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.ReadOnly = True
        Me.txtRYCS.Size = New System.Drawing.Size(83, 21)
        Me.txtRYCS.TabIndex = 95
        Me.txtRYCS.Text = "1"
        Me.txtRYCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(12, 259)
        Me.txtState.Multiline = True
        Me.txtState.Name = "txtState"
        Me.txtState.ReadOnly = True
        Me.txtState.Size = New System.Drawing.Size(419, 74)
        Me.txtState.TabIndex = 9
        '
        'lblAds
        '
        Me.lblAds.AutoSize = True
        Me.lblAds.Location = New System.Drawing.Point(201, 105)
        Me.lblAds.Name = "lblAds"
        Me.lblAds.Size = New System.Drawing.Size(53, 12)
        Me.lblAds.TabIndex = 96
        Me.lblAds.Text = "家庭住址"
        '
        'txtAds
        '
        Me.txtAds.BackColor = System.Drawing.SystemColors.Window
        Me.txtAds.Location = New System.Drawing.Point(260, 101)
        Me.txtAds.Name = "txtAds"
        Me.txtAds.ReadOnly = True
        Me.txtAds.Size = New System.Drawing.Size(116, 21)
        Me.txtAds.TabIndex = 97
        '
        'btnJSCX
        '
        Me.btnJSCX.Image = CType(resources.GetObject("btnJSCX.Image"), System.Drawing.Image)
        Me.btnJSCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJSCX.Location = New System.Drawing.Point(459, 288)
        Me.btnJSCX.Name = "btnJSCX"
        Me.btnJSCX.Size = New System.Drawing.Size(79, 23)
        Me.btnJSCX.TabIndex = 6
        Me.btnJSCX.Text = "收费冲销"
        Me.btnJSCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJSCX.UseVisualStyleBackColor = True
        Me.btnJSCX.Visible = False
        '
        'lblRYKS
        '
        Me.lblRYKS.AutoSize = True
        Me.lblRYKS.Location = New System.Drawing.Point(9, 105)
        Me.lblRYKS.Name = "lblRYKS"
        Me.lblRYKS.Size = New System.Drawing.Size(53, 12)
        Me.lblRYKS.TabIndex = 98
        Me.lblRYKS.Text = "入院科室"
        '
        'txtKS
        '
        Me.txtKS.BackColor = System.Drawing.SystemColors.Window
        Me.txtKS.Location = New System.Drawing.Point(68, 101)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.ReadOnly = True
        Me.txtKS.Size = New System.Drawing.Size(127, 21)
        Me.txtKS.TabIndex = 99
        '
        'lblYJYE
        '
        Me.lblYJYE.AutoSize = True
        Me.lblYJYE.Location = New System.Drawing.Point(382, 51)
        Me.lblYJYE.Name = "lblYJYE"
        Me.lblYJYE.Size = New System.Drawing.Size(53, 12)
        Me.lblYJYE.TabIndex = 105
        Me.lblYJYE.Text = "出院诊断"
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(352, 46)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 109
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'cboCYQK
        '
        Me.cboCYQK.FormattingEnabled = True
        Me.cboCYQK.Items.AddRange(New Object() {"1-治愈", "2-好转", "3-未愈", "4-死亡", "5-其它"})
        Me.cboCYQK.Location = New System.Drawing.Point(441, 46)
        Me.cboCYQK.Name = "cboCYQK"
        Me.cboCYQK.Size = New System.Drawing.Size(83, 20)
        Me.cboCYQK.TabIndex = 106
        '
        'dtpCYRQ
        '
        Me.dtpCYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCYRQ.Location = New System.Drawing.Point(260, 74)
        Me.dtpCYRQ.Name = "dtpCYRQ"
        Me.dtpCYRQ.Size = New System.Drawing.Size(116, 21)
        Me.dtpCYRQ.TabIndex = 79
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(201, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "病种编码"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(201, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "出院日期"
        '
        'btnYJS
        '
        Me.btnYJS.Image = CType(resources.GetObject("btnYJS.Image"), System.Drawing.Image)
        Me.btnYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYJS.Location = New System.Drawing.Point(12, 230)
        Me.btnYJS.Name = "btnYJS"
        Me.btnYJS.Size = New System.Drawing.Size(79, 23)
        Me.btnYJS.TabIndex = 2
        Me.btnYJS.Text = "预结算"
        Me.btnYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYJS.UseVisualStyleBackColor = True
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(68, 20)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(106, 21)
        Me.txtZYH.TabIndex = 1
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(260, 47)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(98, 21)
        Me.txtJBMC.TabIndex = 91
        '
        'btnCYBL
        '
        Me.btnCYBL.Image = CType(resources.GetObject("btnCYBL.Image"), System.Drawing.Image)
        Me.btnCYBL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCYBL.Location = New System.Drawing.Point(97, 230)
        Me.btnCYBL.Name = "btnCYBL"
        Me.btnCYBL.Size = New System.Drawing.Size(79, 23)
        Me.btnCYBL.TabIndex = 3
        Me.btnCYBL.Text = "出院办理"
        Me.btnCYBL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCYBL.UseVisualStyleBackColor = True
        '
        'timerDJ
        '
        Me.timerDJ.Interval = 2000
        '
        'btnQXCY
        '
        Me.btnQXCY.Image = CType(resources.GetObject("btnQXCY.Image"), System.Drawing.Image)
        Me.btnQXCY.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQXCY.Location = New System.Drawing.Point(459, 317)
        Me.btnQXCY.Name = "btnQXCY"
        Me.btnQXCY.Size = New System.Drawing.Size(79, 23)
        Me.btnQXCY.TabIndex = 7
        Me.btnQXCY.Text = "取消出院"
        Me.btnQXCY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQXCY.UseVisualStyleBackColor = True
        Me.btnQXCY.Visible = False
        '
        'timerSFYL
        '
        Me.timerSFYL.Interval = 2000
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtZFFY)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtBCFY)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtHJ)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(539, 63)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "结算信息"
        '
        'txtZFFY
        '
        Me.txtZFFY.Location = New System.Drawing.Point(441, 23)
        Me.txtZFFY.Name = "txtZFFY"
        Me.txtZFFY.Size = New System.Drawing.Size(83, 21)
        Me.txtZFFY.TabIndex = 11
        Me.txtZFFY.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(383, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "自付费用"
        '
        'txtBCFY
        '
        Me.txtBCFY.Location = New System.Drawing.Point(260, 23)
        Me.txtBCFY.Name = "txtBCFY"
        Me.txtBCFY.Size = New System.Drawing.Size(116, 21)
        Me.txtBCFY.TabIndex = 9
        Me.txtBCFY.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(201, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "补偿费用"
        '
        'txtHJ
        '
        Me.txtHJ.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtHJ.ForeColor = System.Drawing.Color.Red
        Me.txtHJ.Location = New System.Drawing.Point(65, 22)
        Me.txtHJ.Name = "txtHJ"
        Me.txtHJ.Size = New System.Drawing.Size(130, 23)
        Me.txtHJ.TabIndex = 3
        Me.txtHJ.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "费用合计"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnCX)
        Me.GroupBox1.Controls.Add(Me.dtpRYRQ)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.txtGRBM)
        Me.GroupBox1.Controls.Add(Me.txtSex)
        Me.GroupBox1.Controls.Add(Me.txtYBXM)
        Me.GroupBox1.Controls.Add(Me.lblCS)
        Me.GroupBox1.Controls.Add(Me.txtAge)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.lblRY)
        Me.GroupBox1.Controls.Add(Me.lblRYCS)
        Me.GroupBox1.Controls.Add(Me.txtRYCS)
        Me.GroupBox1.Controls.Add(Me.lblAds)
        Me.GroupBox1.Controls.Add(Me.txtAds)
        Me.GroupBox1.Controls.Add(Me.lblRYKS)
        Me.GroupBox1.Controls.Add(Me.txtKS)
        Me.GroupBox1.Controls.Add(Me.lblYJYE)
        Me.GroupBox1.Controls.Add(Me.btnJB)
        Me.GroupBox1.Controls.Add(Me.cboCYQK)
        Me.GroupBox1.Controls.Add(Me.dtpCYRQ)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtZYH)
        Me.GroupBox1.Controls.Add(Me.txtJBMC)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(539, 132)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "病人信息"
        '
        'btnCYSJ
        '
        Me.btnCYSJ.Image = CType(resources.GetObject("btnCYSJ.Image"), System.Drawing.Image)
        Me.btnCYSJ.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCYSJ.Location = New System.Drawing.Point(267, 230)
        Me.btnCYSJ.Name = "btnCYSJ"
        Me.btnCYSJ.Size = New System.Drawing.Size(101, 23)
        Me.btnCYSJ.TabIndex = 86
        Me.btnCYSJ.Text = "修改出院时间"
        Me.btnCYSJ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCYSJ.UseVisualStyleBackColor = True
        '
        'FrmCYJS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 412)
        Me.Controls.Add(Me.btnCYSJ)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnQXCY)
        Me.Controls.Add(Me.btnCYJS)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.btnJSCX)
        Me.Controls.Add(Me.btnYJS)
        Me.Controls.Add(Me.btnCYBL)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCYJS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合出院结算"
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents btnCYJS As System.Windows.Forms.Button
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtGRBM As System.Windows.Forms.TextBox
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents txtYBXM As System.Windows.Forms.TextBox
    Friend WithEvents lblCS As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblRY As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblRYCS As System.Windows.Forms.Label
    Friend WithEvents txtRYCS As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents lblAds As System.Windows.Forms.Label
    Friend WithEvents txtAds As System.Windows.Forms.TextBox
    Friend WithEvents btnJSCX As System.Windows.Forms.Button
    Friend WithEvents lblRYKS As System.Windows.Forms.Label
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents lblYJYE As System.Windows.Forms.Label
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents cboCYQK As System.Windows.Forms.ComboBox
    Friend WithEvents dtpCYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnYJS As System.Windows.Forms.Button
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents btnCYBL As System.Windows.Forms.Button
    Friend WithEvents timerDJ As System.Windows.Forms.Timer
    Friend WithEvents btnQXCY As System.Windows.Forms.Button
    Friend WithEvents timerSFYL As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtZFFY As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBCFY As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHJ As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCYSJ As System.Windows.Forms.Button
End Class

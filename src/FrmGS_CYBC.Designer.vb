<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGS_CYBC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGS_CYBC))
        Me.btnCX = New System.Windows.Forms.Button()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.chkZTJS = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblSex = New System.Windows.Forms.Label()
        Me.txtSex = New System.Windows.Forms.TextBox()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsbJD = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblCS = New System.Windows.Forms.Label()
        Me.txtAge = New System.Windows.Forms.TextBox()
        Me.lblRY = New System.Windows.Forms.Label()
        Me.btnQD = New System.Windows.Forms.Button()
        Me.lblRYCS = New System.Windows.Forms.Label()
        Me.txtRYCS = New System.Windows.Forms.TextBox()
        Me.lblRYKS = New System.Windows.Forms.Label()
        Me.btnJSCX = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnYJS = New System.Windows.Forms.Button()
        Me.btnJS = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtJM = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRYKS = New System.Windows.Forms.TextBox()
        Me.txtYS = New System.Windows.Forms.TextBox()
        Me.txtRYZD = New System.Windows.Forms.TextBox()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.dtpCYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.cboZHLB = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboCYZT = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboJZLX = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtJBMC = New System.Windows.Forms.TextBox()
        Me.grbWK = New System.Windows.Forms.GroupBox()
        Me.txtNHDJH = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtNHXM = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.cboCYKS = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.cboDQ = New System.Windows.Forms.ComboBox()
        Me.cboYJKS = New System.Windows.Forms.ComboBox()
        Me.cboYLZH = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtGRXH = New System.Windows.Forms.TextBox()
        Me.txtYLZH = New System.Windows.Forms.TextBox()
        Me.btnBCLB = New System.Windows.Forms.Button()
        Me.dgvJTCY = New System.Windows.Forms.DataGridView()
        Me.dgvBCLB = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkIS_Save = New System.Windows.Forms.CheckBox()
        Me.txtDBZF = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDCBC = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtBXBL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSJBC = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtZFFY = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtHSBC = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtHLFY = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtQFX = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtZFY = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.btnZHLP = New System.Windows.Forms.Button()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.dgvZYXX = New System.Windows.Forms.DataGridView()
        Me.btnNew = New System.Windows.Forms.Button()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbWK.SuspendLayout()
        CType(Me.dgvJTCY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvBCLB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvZYXX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(174, 19)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(26, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(447, 21)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(117, 21)
        Me.dtpRYRQ.TabIndex = 6
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(609, 59)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(236, 382)
        Me.dgvJB.TabIndex = 7
        Me.dgvJB.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(411, 447)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(79, 23)
        Me.btnPrint.TabIndex = 12
        Me.btnPrint.Text = "补偿单据"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'chkZTJS
        '
        Me.chkZTJS.AutoSize = True
        Me.chkZTJS.Location = New System.Drawing.Point(357, 81)
        Me.chkZTJS.Name = "chkZTJS"
        Me.chkZTJS.Size = New System.Drawing.Size(72, 16)
        Me.chkZTJS.TabIndex = 18
        Me.chkZTJS.Text = "中途结算"
        Me.chkZTJS.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "住 院 号"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(25, 52)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(53, 12)
        Me.lblName.TabIndex = 7
        Me.lblName.Text = "病人姓名"
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Location = New System.Drawing.Point(83, 48)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(117, 21)
        Me.txtName.TabIndex = 8
        '
        'lblSex
        '
        Me.lblSex.AutoSize = True
        Me.lblSex.Location = New System.Drawing.Point(230, 52)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(29, 12)
        Me.lblSex.TabIndex = 9
        Me.lblSex.Text = "性别"
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.SystemColors.Window
        Me.txtSex.Location = New System.Drawing.Point(265, 48)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ReadOnly = True
        Me.txtSex.Size = New System.Drawing.Size(117, 21)
        Me.txtSex.TabIndex = 10
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(35, 18)
        Me.ToolStripStatusLabel1.Text = "进度:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsbJD})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 522)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(856, 23)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsbJD
        '
        Me.tsbJD.Name = "tsbJD"
        Me.tsbJD.Size = New System.Drawing.Size(100, 17)
        '
        'lblCS
        '
        Me.lblCS.AutoSize = True
        Me.lblCS.Location = New System.Drawing.Point(230, 79)
        Me.lblCS.Name = "lblCS"
        Me.lblCS.Size = New System.Drawing.Size(29, 12)
        Me.lblCS.TabIndex = 15
        Me.lblCS.Text = "年龄"
        '
        'txtAge
        '
        Me.txtAge.BackColor = System.Drawing.SystemColors.Window
        Me.txtAge.Location = New System.Drawing.Point(265, 75)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.ReadOnly = True
        Me.txtAge.Size = New System.Drawing.Size(117, 21)
        Me.txtAge.TabIndex = 16
        '
        'lblRY
        '
        Me.lblRY.AutoSize = True
        Me.lblRY.Location = New System.Drawing.Point(388, 25)
        Me.lblRY.Name = "lblRY"
        Me.lblRY.Size = New System.Drawing.Size(53, 12)
        Me.lblRY.TabIndex = 5
        Me.lblRY.Text = "入院日期"
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(71, 476)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(79, 23)
        Me.btnQD.TabIndex = 14
        Me.btnQD.Text = "登录"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'lblRYCS
        '
        Me.lblRYCS.AutoSize = True
        Me.lblRYCS.Location = New System.Drawing.Point(206, 25)
        Me.lblRYCS.Name = "lblRYCS"
        Me.lblRYCS.Size = New System.Drawing.Size(53, 12)
        Me.lblRYCS.TabIndex = 3
        Me.lblRYCS.Text = "入院次数"
        '
        'txtRYCS
        '
        Me.txtRYCS.BackColor = System.Drawing.SystemColors.Window
        Me.txtRYCS.Location = New System.Drawing.Point(265, 21)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(117, 21)
        Me.txtRYCS.TabIndex = 4
        Me.txtRYCS.Text = "1"
        '
        'lblRYKS
        '
        Me.lblRYKS.AutoSize = True
        Me.lblRYKS.Location = New System.Drawing.Point(24, 79)
        Me.lblRYKS.Name = "lblRYKS"
        Me.lblRYKS.Size = New System.Drawing.Size(53, 12)
        Me.lblRYKS.TabIndex = 13
        Me.lblRYKS.Text = "住院科室"
        '
        'btnJSCX
        '
        Me.btnJSCX.Image = CType(resources.GetObject("btnJSCX.Image"), System.Drawing.Image)
        Me.btnJSCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJSCX.Location = New System.Drawing.Point(241, 476)
        Me.btnJSCX.Name = "btnJSCX"
        Me.btnJSCX.Size = New System.Drawing.Size(79, 23)
        Me.btnJSCX.TabIndex = 13
        Me.btnJSCX.Text = "住院冲正"
        Me.btnJSCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJSCX.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
        Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind.Location = New System.Drawing.Point(156, 447)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(79, 23)
        Me.btnFind.TabIndex = 8
        Me.btnFind.Text = "查询(&R)"
        Me.btnFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(496, 447)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 23)
        Me.btnClose.TabIndex = 16
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(353, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 26)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "农合出院补偿"
        '
        'btnYJS
        '
        Me.btnYJS.Image = CType(resources.GetObject("btnYJS.Image"), System.Drawing.Image)
        Me.btnYJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnYJS.Location = New System.Drawing.Point(241, 447)
        Me.btnYJS.Name = "btnYJS"
        Me.btnYJS.Size = New System.Drawing.Size(79, 23)
        Me.btnYJS.TabIndex = 10
        Me.btnYJS.Text = "试算(&T)"
        Me.btnYJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnYJS.UseVisualStyleBackColor = True
        '
        'btnJS
        '
        Me.btnJS.Image = CType(resources.GetObject("btnJS.Image"), System.Drawing.Image)
        Me.btnJS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnJS.Location = New System.Drawing.Point(326, 447)
        Me.btnJS.Name = "btnJS"
        Me.btnJS.Size = New System.Drawing.Size(79, 23)
        Me.btnJS.TabIndex = 11
        Me.btnJS.Text = "收费(&O)"
        Me.btnJS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnJS.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(856, 44)
        Me.Panel1.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtJM)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtRYKS)
        Me.GroupBox3.Controls.Add(Me.txtYS)
        Me.GroupBox3.Controls.Add(Me.txtRYZD)
        Me.GroupBox3.Controls.Add(Me.btnCX)
        Me.GroupBox3.Controls.Add(Me.dtpRYRQ)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblName)
        Me.GroupBox3.Controls.Add(Me.txtName)
        Me.GroupBox3.Controls.Add(Me.lblSex)
        Me.GroupBox3.Controls.Add(Me.txtSex)
        Me.GroupBox3.Controls.Add(Me.lblCS)
        Me.GroupBox3.Controls.Add(Me.txtAge)
        Me.GroupBox3.Controls.Add(Me.lblRY)
        Me.GroupBox3.Controls.Add(Me.lblRYCS)
        Me.GroupBox3.Controls.Add(Me.txtRYCS)
        Me.GroupBox3.Controls.Add(Me.lblRYKS)
        Me.GroupBox3.Controls.Add(Me.txtKS)
        Me.GroupBox3.Controls.Add(Me.dtpCYRQ)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtZYH)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(589, 136)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "住院信息"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(206, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 71
        Me.Label9.Text = "读卡信息"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(388, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "入院诊断"
        '
        'txtJM
        '
        Me.txtJM.Location = New System.Drawing.Point(265, 103)
        Me.txtJM.Name = "txtJM"
        Me.txtJM.ReadOnly = True
        Me.txtJM.Size = New System.Drawing.Size(117, 21)
        Me.txtJM.TabIndex = 70
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(24, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 12)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "入院科室"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(388, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "主治医师"
        '
        'txtRYKS
        '
        Me.txtRYKS.BackColor = System.Drawing.SystemColors.Window
        Me.txtRYKS.Location = New System.Drawing.Point(83, 102)
        Me.txtRYKS.Name = "txtRYKS"
        Me.txtRYKS.ReadOnly = True
        Me.txtRYKS.Size = New System.Drawing.Size(117, 21)
        Me.txtRYKS.TabIndex = 20
        '
        'txtYS
        '
        Me.txtYS.BackColor = System.Drawing.SystemColors.Window
        Me.txtYS.Location = New System.Drawing.Point(447, 48)
        Me.txtYS.Name = "txtYS"
        Me.txtYS.ReadOnly = True
        Me.txtYS.Size = New System.Drawing.Size(117, 21)
        Me.txtYS.TabIndex = 12
        '
        'txtRYZD
        '
        Me.txtRYZD.BackColor = System.Drawing.SystemColors.Window
        Me.txtRYZD.Location = New System.Drawing.Point(447, 102)
        Me.txtRYZD.Name = "txtRYZD"
        Me.txtRYZD.ReadOnly = True
        Me.txtRYZD.Size = New System.Drawing.Size(117, 21)
        Me.txtRYZD.TabIndex = 22
        '
        'txtKS
        '
        Me.txtKS.BackColor = System.Drawing.SystemColors.Window
        Me.txtKS.Location = New System.Drawing.Point(83, 75)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.ReadOnly = True
        Me.txtKS.Size = New System.Drawing.Size(117, 21)
        Me.txtKS.TabIndex = 14
        '
        'dtpCYRQ
        '
        Me.dtpCYRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCYRQ.Location = New System.Drawing.Point(447, 75)
        Me.dtpCYRQ.Name = "dtpCYRQ"
        Me.dtpCYRQ.Size = New System.Drawing.Size(117, 21)
        Me.dtpCYRQ.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(388, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "出院日期"
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(83, 21)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(94, 21)
        Me.txtZYH.TabIndex = 0
        '
        'cboZHLB
        '
        Me.cboZHLB.FormattingEnabled = True
        Me.cboZHLB.Items.AddRange(New Object() {"1-家庭帐户", "2-个人帐户", "3-统筹帐户", "9-其他"})
        Me.cboZHLB.Location = New System.Drawing.Point(266, 49)
        Me.cboZHLB.Name = "cboZHLB"
        Me.cboZHLB.Size = New System.Drawing.Size(116, 20)
        Me.cboZHLB.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(209, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 12)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "账户类别"
        '
        'cboCYZT
        '
        Me.cboCYZT.FormattingEnabled = True
        Me.cboCYZT.Items.AddRange(New Object() {"1-治愈", "2-好转", "3-未愈", "4-死亡", "9-其他"})
        Me.cboCYZT.Location = New System.Drawing.Point(447, 75)
        Me.cboCYZT.Name = "cboCYZT"
        Me.cboCYZT.Size = New System.Drawing.Size(117, 20)
        Me.cboCYZT.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(388, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "出院状态"
        '
        'cboJZLX
        '
        Me.cboJZLX.FormattingEnabled = True
        Me.cboJZLX.Items.AddRange(New Object() {"2-住院", "3-体格检查", "5-正常分娩住院", "9-其他"})
        Me.cboJZLX.Location = New System.Drawing.Point(447, 49)
        Me.cboJZLX.Name = "cboJZLX"
        Me.cboJZLX.Size = New System.Drawing.Size(117, 20)
        Me.cboJZLX.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(388, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "就诊类型"
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(179, 48)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 7
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "出院诊断"
        '
        'txtJBMC
        '
        Me.txtJBMC.Location = New System.Drawing.Point(84, 49)
        Me.txtJBMC.Name = "txtJBMC"
        Me.txtJBMC.Size = New System.Drawing.Size(98, 21)
        Me.txtJBMC.TabIndex = 6
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.txtNHDJH)
        Me.grbWK.Controls.Add(Me.Label23)
        Me.grbWK.Controls.Add(Me.txtNHXM)
        Me.grbWK.Controls.Add(Me.Label26)
        Me.grbWK.Controls.Add(Me.Label27)
        Me.grbWK.Controls.Add(Me.cboZHLB)
        Me.grbWK.Controls.Add(Me.Label28)
        Me.grbWK.Controls.Add(Me.Label12)
        Me.grbWK.Controls.Add(Me.Label21)
        Me.grbWK.Controls.Add(Me.cboCYZT)
        Me.grbWK.Controls.Add(Me.Label11)
        Me.grbWK.Controls.Add(Me.cboCYKS)
        Me.grbWK.Controls.Add(Me.Label29)
        Me.grbWK.Controls.Add(Me.cboDQ)
        Me.grbWK.Controls.Add(Me.cboYJKS)
        Me.grbWK.Controls.Add(Me.cboYLZH)
        Me.grbWK.Controls.Add(Me.Label22)
        Me.grbWK.Controls.Add(Me.txtGRXH)
        Me.grbWK.Controls.Add(Me.txtYLZH)
        Me.grbWK.Controls.Add(Me.txtJBMC)
        Me.grbWK.Controls.Add(Me.Label7)
        Me.grbWK.Controls.Add(Me.btnJB)
        Me.grbWK.Controls.Add(Me.cboJZLX)
        Me.grbWK.Controls.Add(Me.Label2)
        Me.grbWK.Location = New System.Drawing.Point(12, 192)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(589, 131)
        Me.grbWK.TabIndex = 0
        Me.grbWK.TabStop = False
        Me.grbWK.Text = "农合出院"
        '
        'txtNHDJH
        '
        Me.txtNHDJH.Location = New System.Drawing.Point(447, 102)
        Me.txtNHDJH.Name = "txtNHDJH"
        Me.txtNHDJH.ReadOnly = True
        Me.txtNHDJH.Size = New System.Drawing.Size(117, 21)
        Me.txtNHDJH.TabIndex = 23
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(400, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 12)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "登记号"
        '
        'txtNHXM
        '
        Me.txtNHXM.Location = New System.Drawing.Point(84, 102)
        Me.txtNHXM.Name = "txtNHXM"
        Me.txtNHXM.ReadOnly = True
        Me.txtNHXM.Size = New System.Drawing.Size(119, 21)
        Me.txtNHXM.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(209, 105)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(53, 12)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "成员序号"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(26, 106)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 12)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "农合姓名"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(26, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 12)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "一级科室"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(388, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "所属地区"
        '
        'cboCYKS
        '
        Me.cboCYKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCYKS.FormattingEnabled = True
        Me.cboCYKS.Location = New System.Drawing.Point(266, 75)
        Me.cboCYKS.Name = "cboCYKS"
        Me.cboCYKS.Size = New System.Drawing.Size(116, 20)
        Me.cboCYKS.TabIndex = 15
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(209, 78)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 12)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "出院科室"
        '
        'cboDQ
        '
        Me.cboDQ.FormattingEnabled = True
        Me.cboDQ.Items.AddRange(New Object() {"620000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘肃省", "620100" & Global.Microsoft.VisualBasic.ChrW(9) & "兰州市", "620103" & Global.Microsoft.VisualBasic.ChrW(9) & "七里河区", "620104" & Global.Microsoft.VisualBasic.ChrW(9) & "西固区", "620105" & Global.Microsoft.VisualBasic.ChrW(9) & "安宁区", "620111" & Global.Microsoft.VisualBasic.ChrW(9) & "红古区", "620121" & Global.Microsoft.VisualBasic.ChrW(9) & "永登县", "620122" & Global.Microsoft.VisualBasic.ChrW(9) & "皋兰县", "620123" & Global.Microsoft.VisualBasic.ChrW(9) & "榆中县", "620200" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市", "620300" & Global.Microsoft.VisualBasic.ChrW(9) & "金昌市", "620302" & Global.Microsoft.VisualBasic.ChrW(9) & "金川区", "620321" & Global.Microsoft.VisualBasic.ChrW(9) & "永昌县", "620400" & Global.Microsoft.VisualBasic.ChrW(9) & "白银市", "620402" & Global.Microsoft.VisualBasic.ChrW(9) & "白银区", "620403" & Global.Microsoft.VisualBasic.ChrW(9) & "平川区", "620421" & Global.Microsoft.VisualBasic.ChrW(9) & "靖远县", "620422" & Global.Microsoft.VisualBasic.ChrW(9) & "会宁县", "620423" & Global.Microsoft.VisualBasic.ChrW(9) & "景泰县", "620500" & Global.Microsoft.VisualBasic.ChrW(9) & "天水市", "620502" & Global.Microsoft.VisualBasic.ChrW(9) & "秦州区", "620503" & Global.Microsoft.VisualBasic.ChrW(9) & "麦积区", "620521" & Global.Microsoft.VisualBasic.ChrW(9) & "清水县", "620522" & Global.Microsoft.VisualBasic.ChrW(9) & "秦安县", "620523" & Global.Microsoft.VisualBasic.ChrW(9) & "甘谷县", "620524" & Global.Microsoft.VisualBasic.ChrW(9) & "武山县", "620525" & Global.Microsoft.VisualBasic.ChrW(9) & "张家川回族自治县", "620600" & Global.Microsoft.VisualBasic.ChrW(9) & "武威市", "620602" & Global.Microsoft.VisualBasic.ChrW(9) & "凉州区", "620621" & Global.Microsoft.VisualBasic.ChrW(9) & "民勤县", "620622" & Global.Microsoft.VisualBasic.ChrW(9) & "古浪县", "620623" & Global.Microsoft.VisualBasic.ChrW(9) & "天祝县", "620700" & Global.Microsoft.VisualBasic.ChrW(9) & "张掖市", "620702" & Global.Microsoft.VisualBasic.ChrW(9) & "甘州区", "620721" & Global.Microsoft.VisualBasic.ChrW(9) & "肃南县", "620722" & Global.Microsoft.VisualBasic.ChrW(9) & "民乐县", "620723" & Global.Microsoft.VisualBasic.ChrW(9) & "临泽县", "620724" & Global.Microsoft.VisualBasic.ChrW(9) & "高台县", "620725" & Global.Microsoft.VisualBasic.ChrW(9) & "山丹县", "620800" & Global.Microsoft.VisualBasic.ChrW(9) & "平凉市", "620802" & Global.Microsoft.VisualBasic.ChrW(9) & "崆峒区", "620821" & Global.Microsoft.VisualBasic.ChrW(9) & "泾川县", "620822" & Global.Microsoft.VisualBasic.ChrW(9) & "灵台县", "620823" & Global.Microsoft.VisualBasic.ChrW(9) & "崇信县", "620824" & Global.Microsoft.VisualBasic.ChrW(9) & "华亭县", "620825" & Global.Microsoft.VisualBasic.ChrW(9) & "庄浪县", "620826" & Global.Microsoft.VisualBasic.ChrW(9) & "静宁县", "620900" & Global.Microsoft.VisualBasic.ChrW(9) & "酒泉市", "620902" & Global.Microsoft.VisualBasic.ChrW(9) & "肃州区", "620921" & Global.Microsoft.VisualBasic.ChrW(9) & "金塔县", "620922" & Global.Microsoft.VisualBasic.ChrW(9) & "安西县", "620923" & Global.Microsoft.VisualBasic.ChrW(9) & "肃北蒙古族自治县", "620924" & Global.Microsoft.VisualBasic.ChrW(9) & "阿克塞哈萨克族自治县", "620981" & Global.Microsoft.VisualBasic.ChrW(9) & "玉门市", "620982" & Global.Microsoft.VisualBasic.ChrW(9) & "敦煌市", "621000" & Global.Microsoft.VisualBasic.ChrW(9) & "庆阳市", "621002" & Global.Microsoft.VisualBasic.ChrW(9) & "西峰区", "621021" & Global.Microsoft.VisualBasic.ChrW(9) & "庆城县", "621022" & Global.Microsoft.VisualBasic.ChrW(9) & "环县", "621023" & Global.Microsoft.VisualBasic.ChrW(9) & "华池县", "621024" & Global.Microsoft.VisualBasic.ChrW(9) & "合水县", "621025" & Global.Microsoft.VisualBasic.ChrW(9) & "正宁县", "621026" & Global.Microsoft.VisualBasic.ChrW(9) & "宁县", "621027" & Global.Microsoft.VisualBasic.ChrW(9) & "镇原县", "621100" & Global.Microsoft.VisualBasic.ChrW(9) & "定西市", "621102" & Global.Microsoft.VisualBasic.ChrW(9) & "安定区", "621121" & Global.Microsoft.VisualBasic.ChrW(9) & "通渭县", "621122" & Global.Microsoft.VisualBasic.ChrW(9) & "陇西县", "621123" & Global.Microsoft.VisualBasic.ChrW(9) & "渭源县", "621124" & Global.Microsoft.VisualBasic.ChrW(9) & "临洮县", "621125" & Global.Microsoft.VisualBasic.ChrW(9) & "漳县", "621126" & Global.Microsoft.VisualBasic.ChrW(9) & "岷县", "621200" & Global.Microsoft.VisualBasic.ChrW(9) & "陇南市", "621202" & Global.Microsoft.VisualBasic.ChrW(9) & "武都区", "621223" & Global.Microsoft.VisualBasic.ChrW(9) & "宕昌县", "621221" & Global.Microsoft.VisualBasic.ChrW(9) & "成县", "621224" & Global.Microsoft.VisualBasic.ChrW(9) & "康县", "621222" & Global.Microsoft.VisualBasic.ChrW(9) & "文县", "621225" & Global.Microsoft.VisualBasic.ChrW(9) & "西和县", "621226" & Global.Microsoft.VisualBasic.ChrW(9) & "礼县", "621228" & Global.Microsoft.VisualBasic.ChrW(9) & "两当县", "621227" & Global.Microsoft.VisualBasic.ChrW(9) & "徽县", "622900" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏回族自治州", "622901" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏市", "622921" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏县", "622922" & Global.Microsoft.VisualBasic.ChrW(9) & "康乐县", "622923" & Global.Microsoft.VisualBasic.ChrW(9) & "永靖县", "622924" & Global.Microsoft.VisualBasic.ChrW(9) & "广河县", "622925" & Global.Microsoft.VisualBasic.ChrW(9) & "和政县", "622926" & Global.Microsoft.VisualBasic.ChrW(9) & "东乡县", "622927" & Global.Microsoft.VisualBasic.ChrW(9) & "积石山保安族东乡族撒拉族自治县", "623000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘南藏族自治州", "623001" & Global.Microsoft.VisualBasic.ChrW(9) & "合作市", "623021" & Global.Microsoft.VisualBasic.ChrW(9) & "临潭县", "623022" & Global.Microsoft.VisualBasic.ChrW(9) & "卓尼县", "623023" & Global.Microsoft.VisualBasic.ChrW(9) & "舟曲县", "623024" & Global.Microsoft.VisualBasic.ChrW(9) & "迭部县", "623025" & Global.Microsoft.VisualBasic.ChrW(9) & "玛曲县", "623026" & Global.Microsoft.VisualBasic.ChrW(9) & "碌曲县", "623027" & Global.Microsoft.VisualBasic.ChrW(9) & "夏河县", "620201" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市"})
        Me.cboDQ.Location = New System.Drawing.Point(447, 22)
        Me.cboDQ.Name = "cboDQ"
        Me.cboDQ.Size = New System.Drawing.Size(117, 20)
        Me.cboDQ.TabIndex = 4
        '
        'cboYJKS
        '
        Me.cboYJKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYJKS.FormattingEnabled = True
        Me.cboYJKS.Location = New System.Drawing.Point(84, 75)
        Me.cboYJKS.Name = "cboYJKS"
        Me.cboYJKS.Size = New System.Drawing.Size(119, 20)
        Me.cboYJKS.TabIndex = 13
        '
        'cboYLZH
        '
        Me.cboYLZH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLZH.FormattingEnabled = True
        Me.cboYLZH.Items.AddRange(New Object() {"新医疗证号", "旧医疗证号", "验证卡号"})
        Me.cboYLZH.Location = New System.Drawing.Point(84, 22)
        Me.cboYLZH.Name = "cboYLZH"
        Me.cboYLZH.Size = New System.Drawing.Size(119, 20)
        Me.cboYLZH.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(26, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "查询类型"
        '
        'txtGRXH
        '
        Me.txtGRXH.Location = New System.Drawing.Point(266, 102)
        Me.txtGRXH.Name = "txtGRXH"
        Me.txtGRXH.ReadOnly = True
        Me.txtGRXH.Size = New System.Drawing.Size(116, 21)
        Me.txtGRXH.TabIndex = 21
        '
        'txtYLZH
        '
        Me.txtYLZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYLZH.Location = New System.Drawing.Point(211, 22)
        Me.txtYLZH.Name = "txtYLZH"
        Me.txtYLZH.Size = New System.Drawing.Size(171, 21)
        Me.txtYLZH.TabIndex = 0
        '
        'btnBCLB
        '
        Me.btnBCLB.Image = CType(resources.GetObject("btnBCLB.Image"), System.Drawing.Image)
        Me.btnBCLB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBCLB.Location = New System.Drawing.Point(411, 476)
        Me.btnBCLB.Name = "btnBCLB"
        Me.btnBCLB.Size = New System.Drawing.Size(79, 23)
        Me.btnBCLB.TabIndex = 9
        Me.btnBCLB.Text = "补偿类别"
        Me.btnBCLB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBCLB.UseVisualStyleBackColor = True
        Me.btnBCLB.Visible = False
        '
        'dgvJTCY
        '
        Me.dgvJTCY.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJTCY.Location = New System.Drawing.Point(609, 59)
        Me.dgvJTCY.Name = "dgvJTCY"
        Me.dgvJTCY.ReadOnly = True
        Me.dgvJTCY.RowHeadersVisible = False
        Me.dgvJTCY.RowTemplate.Height = 23
        Me.dgvJTCY.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJTCY.Size = New System.Drawing.Size(236, 382)
        Me.dgvJTCY.TabIndex = 6
        Me.dgvJTCY.Visible = False
        '
        'dgvBCLB
        '
        Me.dgvBCLB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBCLB.Location = New System.Drawing.Point(609, 59)
        Me.dgvBCLB.Name = "dgvBCLB"
        Me.dgvBCLB.ReadOnly = True
        Me.dgvBCLB.RowHeadersVisible = False
        Me.dgvBCLB.RowTemplate.Height = 23
        Me.dgvBCLB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvBCLB.Size = New System.Drawing.Size(236, 382)
        Me.dgvBCLB.TabIndex = 5
        Me.dgvBCLB.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkIS_Save)
        Me.GroupBox2.Controls.Add(Me.txtDBZF)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.txtDCBC)
        Me.GroupBox2.Controls.Add(Me.chkZTJS)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.txtBXBL)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtSJBC)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtZFFY)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtHSBC)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtHLFY)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtQFX)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtZFY)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 329)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(589, 112)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "试算结果"
        '
        'chkIS_Save
        '
        Me.chkIS_Save.AutoSize = True
        Me.chkIS_Save.Location = New System.Drawing.Point(435, 81)
        Me.chkIS_Save.Name = "chkIS_Save"
        Me.chkIS_Save.Size = New System.Drawing.Size(120, 16)
        Me.chkIS_Save.TabIndex = 19
        Me.chkIS_Save.Text = "冲正保留入院登记"
        Me.chkIS_Save.UseVisualStyleBackColor = True
        '
        'txtDBZF
        '
        Me.txtDBZF.Location = New System.Drawing.Point(493, 49)
        Me.txtDBZF.Name = "txtDBZF"
        Me.txtDBZF.Size = New System.Drawing.Size(71, 21)
        Me.txtDBZF.TabIndex = 15
        Me.txtDBZF.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(434, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "大病支付"
        '
        'txtDCBC
        '
        Me.txtDCBC.Location = New System.Drawing.Point(85, 76)
        Me.txtDCBC.Name = "txtDCBC"
        Me.txtDCBC.Size = New System.Drawing.Size(71, 21)
        Me.txtDCBC.TabIndex = 17
        Me.txtDCBC.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(26, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "单次补偿"
        '
        'txtBXBL
        '
        Me.txtBXBL.Location = New System.Drawing.Point(357, 49)
        Me.txtBXBL.Name = "txtBXBL"
        Me.txtBXBL.Size = New System.Drawing.Size(71, 21)
        Me.txtBXBL.TabIndex = 13
        Me.txtBXBL.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "报销比例"
        '
        'txtSJBC
        '
        Me.txtSJBC.Location = New System.Drawing.Point(493, 22)
        Me.txtSJBC.Name = "txtSJBC"
        Me.txtSJBC.Size = New System.Drawing.Size(71, 21)
        Me.txtSJBC.TabIndex = 7
        Me.txtSJBC.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(434, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "实际补偿"
        '
        'txtZFFY
        '
        Me.txtZFFY.Location = New System.Drawing.Point(221, 22)
        Me.txtZFFY.Name = "txtZFFY"
        Me.txtZFFY.Size = New System.Drawing.Size(71, 21)
        Me.txtZFFY.TabIndex = 3
        Me.txtZFFY.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(162, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "自费费用"
        '
        'txtHSBC
        '
        Me.txtHSBC.Location = New System.Drawing.Point(85, 49)
        Me.txtHSBC.Name = "txtHSBC"
        Me.txtHSBC.Size = New System.Drawing.Size(71, 21)
        Me.txtHSBC.TabIndex = 9
        Me.txtHSBC.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(26, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "核算补偿"
        '
        'txtHLFY
        '
        Me.txtHLFY.Location = New System.Drawing.Point(357, 22)
        Me.txtHLFY.Name = "txtHLFY"
        Me.txtHLFY.Size = New System.Drawing.Size(71, 21)
        Me.txtHLFY.TabIndex = 5
        Me.txtHLFY.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(298, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "合理费用"
        '
        'txtQFX
        '
        Me.txtQFX.Location = New System.Drawing.Point(221, 49)
        Me.txtQFX.Name = "txtQFX"
        Me.txtQFX.Size = New System.Drawing.Size(71, 21)
        Me.txtQFX.TabIndex = 11
        Me.txtQFX.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(162, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "起付线"
        '
        'txtZFY
        '
        Me.txtZFY.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtZFY.ForeColor = System.Drawing.Color.Red
        Me.txtZFY.Location = New System.Drawing.Point(85, 21)
        Me.txtZFY.Name = "txtZFY"
        Me.txtZFY.Size = New System.Drawing.Size(71, 23)
        Me.txtZFY.TabIndex = 1
        Me.txtZFY.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(26, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "总 费 用"
        '
        'btnZHLP
        '
        Me.btnZHLP.Image = CType(resources.GetObject("btnZHLP.Image"), System.Drawing.Image)
        Me.btnZHLP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZHLP.Location = New System.Drawing.Point(156, 476)
        Me.btnZHLP.Name = "btnZHLP"
        Me.btnZHLP.Size = New System.Drawing.Size(79, 23)
        Me.btnZHLP.TabIndex = 15
        Me.btnZHLP.Text = "滞后理赔"
        Me.btnZHLP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZHLP.UseVisualStyleBackColor = True
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(71, 447)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(79, 23)
        Me.btnRead.TabIndex = 68
        Me.btnRead.Text = "读卡(&R)"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(581, 449)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(235, 60)
        Me.WebBrowser1.TabIndex = 69
        Me.WebBrowser1.Url = New System.Uri("file:///D:/ReadCard.htm", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(581, 449)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(263, 50)
        Me.txtOut.TabIndex = 70
        '
        'dgvZYXX
        '
        Me.dgvZYXX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvZYXX.Location = New System.Drawing.Point(609, 59)
        Me.dgvZYXX.Name = "dgvZYXX"
        Me.dgvZYXX.ReadOnly = True
        Me.dgvZYXX.RowHeadersVisible = False
        Me.dgvZYXX.RowTemplate.Height = 23
        Me.dgvZYXX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvZYXX.Size = New System.Drawing.Size(236, 382)
        Me.dgvZYXX.TabIndex = 71
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(326, 476)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(79, 23)
        Me.btnNew.TabIndex = 72
        Me.btnNew.Text = "新医疗证号"
        Me.btnNew.UseVisualStyleBackColor = True
        Me.btnNew.Visible = False
        '
        'FrmGS_CYBC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 545)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.btnZHLP)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.dgvBCLB)
        Me.Controls.Add(Me.dgvJTCY)
        Me.Controls.Add(Me.btnBCLB)
        Me.Controls.Add(Me.grbWK)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnQD)
        Me.Controls.Add(Me.btnJSCX)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnYJS)
        Me.Controls.Add(Me.btnJS)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.dgvZYXX)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmGS_CYBC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合出院补偿"
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        CType(Me.dgvJTCY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvBCLB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvZYXX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkZTJS As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents lblCS As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents lblRY As System.Windows.Forms.Label
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents lblRYCS As System.Windows.Forms.Label
    Friend WithEvents txtRYCS As System.Windows.Forms.TextBox
    Friend WithEvents lblRYKS As System.Windows.Forms.Label
    Friend WithEvents btnJSCX As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnYJS As System.Windows.Forms.Button
    Friend WithEvents btnJS As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents dtpCYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents txtJBMC As System.Windows.Forms.TextBox
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboDQ As System.Windows.Forms.ComboBox
    Friend WithEvents cboYLZH As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtGRXH As System.Windows.Forms.TextBox
    Friend WithEvents txtYLZH As System.Windows.Forms.TextBox
    Friend WithEvents btnBCLB As System.Windows.Forms.Button
    Friend WithEvents dgvJTCY As System.Windows.Forms.DataGridView
    Friend WithEvents dgvBCLB As System.Windows.Forms.DataGridView
    Friend WithEvents cboJZLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDBZF As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDCBC As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtBXBL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSJBC As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtZFFY As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHSBC As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtHLFY As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtQFX As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtZFY As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtYS As System.Windows.Forms.TextBox
    Friend WithEvents cboCYZT As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboZHLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkIS_Save As System.Windows.Forms.CheckBox
    Friend WithEvents btnZHLP As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboCYKS As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cboYJKS As System.Windows.Forms.ComboBox
    Friend WithEvents txtNHDJH As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtNHXM As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtRYKS As System.Windows.Forms.TextBox
    Friend WithEvents txtRYZD As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtJM As System.Windows.Forms.TextBox
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents dgvZYXX As System.Windows.Forms.DataGridView
    Friend WithEvents btnNew As System.Windows.Forms.Button
End Class

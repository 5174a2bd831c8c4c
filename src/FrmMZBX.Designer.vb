<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMZBX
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMZBX))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.txtDWMC = New System.Windows.Forms.TextBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtDJLSH = New System.Windows.Forms.TextBox()
        Me.txtGHLSH = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtGHJE = New System.Windows.Forms.TextBox()
        Me.txtKH = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtYYJM = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtDBBC = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtZLFZF = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtZLFBC = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtCLJZ = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtXJ = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtZH = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtJSJZ = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMZJZ = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtJJ = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtJE = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtZJE = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSFCX = New System.Windows.Forms.Button()
        Me.btnGHCX = New System.Windows.Forms.Button()
        Me.btnMZSF = New System.Windows.Forms.Button()
        Me.btnGH = New System.Windows.Forms.Button()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.cboYLLB = New System.Windows.Forms.ComboBox()
        Me.txtJBBM = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.dgvMX = New System.Windows.Forms.DataGridView()
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ctmInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsbDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtDQMC = New System.Windows.Forms.TextBox()
        Me.txtZY = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtZHYE = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtFPH = New System.Windows.Forms.TextBox()
        Me.txtXB = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtKS = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLSH = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.dgvLSH = New System.Windows.Forms.DataGridView()
        Me.grbFYB = New System.Windows.Forms.GroupBox()
        Me.dgvFYB = New System.Windows.Forms.DataGridView()
        Me.grbYB = New System.Windows.Forms.GroupBox()
        Me.dgvYB = New System.Windows.Forms.DataGridView()
        Me.grbMX = New System.Windows.Forms.GroupBox()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctmInfo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvLSH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbFYB.SuspendLayout()
        CType(Me.dgvFYB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbYB.SuspendLayout()
        CType(Me.dgvYB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMX.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvJB
        '
        Me.dgvJB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(221, 95)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(315, 141)
        Me.dgvJB.TabIndex = 4
        Me.dgvJB.Visible = False
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(81, 151)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(552, 44)
        Me.txtOut.TabIndex = 18
        '
        'txtDWMC
        '
        Me.txtDWMC.Location = New System.Drawing.Point(642, 38)
        Me.txtDWMC.Name = "txtDWMC"
        Me.txtDWMC.ReadOnly = True
        Me.txtDWMC.Size = New System.Drawing.Size(154, 23)
        Me.txtDWMC.TabIndex = 19
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(642, 179)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(84, 23)
        Me.btnPrint.TabIndex = 14
        Me.btnPrint.Text = "结算单"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 14)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "医疗类别"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(203, 9)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(84, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.Text = "查询(&S)"
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.txtDJLSH)
        Me.Panel2.Controls.Add(Me.txtGHLSH)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtGHJE)
        Me.Panel2.Controls.Add(Me.txtOut)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.txtKH)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnSFCX)
        Me.Panel2.Controls.Add(Me.btnGHCX)
        Me.Panel2.Controls.Add(Me.btnMZSF)
        Me.Panel2.Controls.Add(Me.btnGH)
        Me.Panel2.Controls.Add(Me.btnJB)
        Me.Panel2.Controls.Add(Me.cboYLLB)
        Me.Panel2.Controls.Add(Me.txtJBBM)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 280)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(897, 211)
        Me.Panel2.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(184, 98)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 14)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "医疗卡号"
        '
        'txtDJLSH
        '
        Me.txtDJLSH.Location = New System.Drawing.Point(739, 122)
        Me.txtDJLSH.Name = "txtDJLSH"
        Me.txtDJLSH.ReadOnly = True
        Me.txtDJLSH.Size = New System.Drawing.Size(130, 23)
        Me.txtDJLSH.TabIndex = 3
        '
        'txtGHLSH
        '
        Me.txtGHLSH.Location = New System.Drawing.Point(739, 94)
        Me.txtGHLSH.Name = "txtGHLSH"
        Me.txtGHLSH.ReadOnly = True
        Me.txtGHLSH.Size = New System.Drawing.Size(130, 23)
        Me.txtGHLSH.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(600, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "挂号金额"
        '
        'txtGHJE
        '
        Me.txtGHJE.Location = New System.Drawing.Point(666, 95)
        Me.txtGHJE.Name = "txtGHJE"
        Me.txtGHJE.Size = New System.Drawing.Size(64, 23)
        Me.txtGHJE.TabIndex = 9
        Me.txtGHJE.Text = "0"
        '
        'txtKH
        '
        Me.txtKH.Location = New System.Drawing.Point(253, 94)
        Me.txtKH.Name = "txtKH"
        Me.txtKH.Size = New System.Drawing.Size(145, 23)
        Me.txtKH.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtYYJM)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.txtDBBC)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtZLFZF)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.txtZLFBC)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtCLJZ)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtXJ)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtZH)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtJSJZ)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtMZJZ)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtJJ)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtJE)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtZJE)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(877, 80)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "结算"
        '
        'txtYYJM
        '
        Me.txtYYJM.Location = New System.Drawing.Point(797, 49)
        Me.txtYYJM.Name = "txtYYJM"
        Me.txtYYJM.Size = New System.Drawing.Size(64, 23)
        Me.txtYYJM.TabIndex = 23
        Me.txtYYJM.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(728, 53)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "医院减免"
        '
        'txtDBBC
        '
        Me.txtDBBC.Location = New System.Drawing.Point(658, 49)
        Me.txtDBBC.Name = "txtDBBC"
        Me.txtDBBC.Size = New System.Drawing.Size(64, 23)
        Me.txtDBBC.TabIndex = 21
        Me.txtDBBC.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(589, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 14)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "大病补偿"
        '
        'txtZLFZF
        '
        Me.txtZLFZF.Location = New System.Drawing.Point(519, 49)
        Me.txtZLFZF.Name = "txtZLFZF"
        Me.txtZLFZF.Size = New System.Drawing.Size(64, 23)
        Me.txtZLFZF.TabIndex = 19
        Me.txtZLFZF.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(436, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 14)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "诊疗费个人"
        '
        'txtZLFBC
        '
        Me.txtZLFBC.Location = New System.Drawing.Point(366, 49)
        Me.txtZLFBC.Name = "txtZLFBC"
        Me.txtZLFBC.Size = New System.Drawing.Size(64, 23)
        Me.txtZLFBC.TabIndex = 17
        Me.txtZLFBC.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(283, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 14)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "诊疗费补偿"
        '
        'txtCLJZ
        '
        Me.txtCLJZ.Location = New System.Drawing.Point(213, 49)
        Me.txtCLJZ.Name = "txtCLJZ"
        Me.txtCLJZ.Size = New System.Drawing.Size(64, 23)
        Me.txtCLJZ.TabIndex = 15
        Me.txtCLJZ.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(145, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 14)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "残联救助"
        '
        'txtXJ
        '
        Me.txtXJ.Location = New System.Drawing.Point(519, 20)
        Me.txtXJ.Name = "txtXJ"
        Me.txtXJ.Size = New System.Drawing.Size(64, 23)
        Me.txtXJ.TabIndex = 7
        Me.txtXJ.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(436, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "现金支付额"
        '
        'txtZH
        '
        Me.txtZH.Location = New System.Drawing.Point(366, 20)
        Me.txtZH.Name = "txtZH"
        Me.txtZH.Size = New System.Drawing.Size(64, 23)
        Me.txtZH.TabIndex = 5
        Me.txtZH.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(283, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 14)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "帐户支付额"
        '
        'txtJSJZ
        '
        Me.txtJSJZ.Location = New System.Drawing.Point(75, 49)
        Me.txtJSJZ.Name = "txtJSJZ"
        Me.txtJSJZ.Size = New System.Drawing.Size(64, 23)
        Me.txtJSJZ.TabIndex = 13
        Me.txtJSJZ.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 14)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "计生救助"
        '
        'txtMZJZ
        '
        Me.txtMZJZ.Location = New System.Drawing.Point(797, 20)
        Me.txtMZJZ.Name = "txtMZJZ"
        Me.txtMZJZ.Size = New System.Drawing.Size(64, 23)
        Me.txtMZJZ.TabIndex = 11
        Me.txtMZJZ.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(728, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 14)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "民政救助"
        '
        'txtJJ
        '
        Me.txtJJ.Location = New System.Drawing.Point(658, 20)
        Me.txtJJ.Name = "txtJJ"
        Me.txtJJ.Size = New System.Drawing.Size(64, 23)
        Me.txtJJ.TabIndex = 9
        Me.txtJJ.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(589, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "基金支付"
        '
        'txtJE
        '
        Me.txtJE.Location = New System.Drawing.Point(75, 20)
        Me.txtJE.Name = "txtJE"
        Me.txtJE.Size = New System.Drawing.Size(64, 23)
        Me.txtJE.TabIndex = 1
        Me.txtJE.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "本单金额"
        '
        'txtZJE
        '
        Me.txtZJE.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtZJE.ForeColor = System.Drawing.Color.Red
        Me.txtZJE.Location = New System.Drawing.Point(200, 20)
        Me.txtZJE.Name = "txtZJE"
        Me.txtZJE.Size = New System.Drawing.Size(77, 23)
        Me.txtZJE.TabIndex = 3
        Me.txtZJE.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "总金额"
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(453, 122)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSFCX
        '
        Me.btnSFCX.Image = CType(resources.GetObject("btnSFCX.Image"), System.Drawing.Image)
        Me.btnSFCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSFCX.Location = New System.Drawing.Point(360, 122)
        Me.btnSFCX.Name = "btnSFCX"
        Me.btnSFCX.Size = New System.Drawing.Size(87, 23)
        Me.btnSFCX.TabIndex = 16
        Me.btnSFCX.Text = "收费冲销"
        Me.btnSFCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSFCX.UseVisualStyleBackColor = True
        '
        'btnGHCX
        '
        Me.btnGHCX.Image = CType(resources.GetObject("btnGHCX.Image"), System.Drawing.Image)
        Me.btnGHCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGHCX.Location = New System.Drawing.Point(267, 122)
        Me.btnGHCX.Name = "btnGHCX"
        Me.btnGHCX.Size = New System.Drawing.Size(87, 23)
        Me.btnGHCX.TabIndex = 15
        Me.btnGHCX.Text = "挂号冲销"
        Me.btnGHCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGHCX.UseVisualStyleBackColor = True
        '
        'btnMZSF
        '
        Me.btnMZSF.Image = CType(resources.GetObject("btnMZSF.Image"), System.Drawing.Image)
        Me.btnMZSF.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMZSF.Location = New System.Drawing.Point(174, 122)
        Me.btnMZSF.Name = "btnMZSF"
        Me.btnMZSF.Size = New System.Drawing.Size(87, 23)
        Me.btnMZSF.TabIndex = 13
        Me.btnMZSF.Text = "门诊收费"
        Me.btnMZSF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMZSF.UseVisualStyleBackColor = True
        '
        'btnGH
        '
        Me.btnGH.Image = CType(resources.GetObject("btnGH.Image"), System.Drawing.Image)
        Me.btnGH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGH.Location = New System.Drawing.Point(81, 122)
        Me.btnGH.Name = "btnGH"
        Me.btnGH.Size = New System.Drawing.Size(87, 23)
        Me.btnGH.TabIndex = 12
        Me.btnGH.Text = "门诊挂号"
        Me.btnGH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGH.UseVisualStyleBackColor = True
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(570, 94)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 7
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'cboYLLB
        '
        Me.cboYLLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLLB.FormattingEnabled = True
        Me.cboYLLB.Items.AddRange(New Object() {"P-普通门诊", "T-特殊门诊"})
        Me.cboYLLB.Location = New System.Drawing.Point(81, 94)
        Me.cboYLLB.Name = "cboYLLB"
        Me.cboYLLB.Size = New System.Drawing.Size(97, 22)
        Me.cboYLLB.TabIndex = 2
        '
        'txtJBBM
        '
        Me.txtJBBM.Location = New System.Drawing.Point(473, 94)
        Me.txtJBBM.Name = "txtJBBM"
        Me.txtJBBM.Size = New System.Drawing.Size(101, 23)
        Me.txtJBBM.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(404, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "疾病编码"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.CustomFormat = "yyyy-MM-dd"
        Me.dtpCSRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCSRQ.Location = New System.Drawing.Point(408, 38)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(91, 23)
        Me.dtpCSRQ.TabIndex = 16
        '
        'dgvMX
        '
        Me.dgvMX.AllowUserToAddRows = False
        Me.dgvMX.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.状态})
        Me.dgvMX.ContextMenuStrip = Me.ctmInfo
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMX.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvMX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMX.Location = New System.Drawing.Point(3, 17)
        Me.dgvMX.Name = "dgvMX"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgvMX.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMX.RowTemplate.Height = 23
        Me.dgvMX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMX.Size = New System.Drawing.Size(491, 187)
        Me.dgvMX.TabIndex = 0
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtDQMC)
        Me.Panel1.Controls.Add(Me.txtZY)
        Me.Panel1.Controls.Add(Me.dtpCSRQ)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtDWMC)
        Me.Panel1.Controls.Add(Me.txtZHYE)
        Me.Panel1.Controls.Add(Me.txtState)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtFPH)
        Me.Panel1.Controls.Add(Me.txtXB)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtKS)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.btnCX)
        Me.Panel1.Controls.Add(Me.txtLSH)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(897, 73)
        Me.Panel1.TabIndex = 0
        '
        'txtDQMC
        '
        Me.txtDQMC.Location = New System.Drawing.Point(725, 9)
        Me.txtDQMC.Name = "txtDQMC"
        Me.txtDQMC.ReadOnly = True
        Me.txtDQMC.Size = New System.Drawing.Size(77, 23)
        Me.txtDQMC.TabIndex = 8
        '
        'txtZY
        '
        Me.txtZY.Location = New System.Drawing.Point(808, 9)
        Me.txtZY.Name = "txtZY"
        Me.txtZY.ReadOnly = True
        Me.txtZY.Size = New System.Drawing.Size(77, 23)
        Me.txtZY.TabIndex = 9
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(574, 9)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(60, 23)
        Me.txtName.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(505, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 14)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "农合姓名"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(505, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 14)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "帐户余额"
        '
        'txtZHYE
        '
        Me.txtZHYE.Location = New System.Drawing.Point(574, 38)
        Me.txtZHYE.Name = "txtZHYE"
        Me.txtZHYE.Size = New System.Drawing.Size(60, 23)
        Me.txtZHYE.TabIndex = 18
        Me.txtZHYE.Text = "0"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(642, 9)
        Me.txtState.Name = "txtState"
        Me.txtState.ReadOnly = True
        Me.txtState.Size = New System.Drawing.Size(77, 23)
        Me.txtState.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 14)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "单据号"
        '
        'txtFPH
        '
        Me.txtFPH.Location = New System.Drawing.Point(60, 38)
        Me.txtFPH.Name = "txtFPH"
        Me.txtFPH.Size = New System.Drawing.Size(137, 23)
        Me.txtFPH.TabIndex = 11
        '
        'txtXB
        '
        Me.txtXB.Location = New System.Drawing.Point(345, 38)
        Me.txtXB.Name = "txtXB"
        Me.txtXB.Size = New System.Drawing.Size(57, 23)
        Me.txtXB.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(304, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 14)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "性别"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(244, 38)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(54, 23)
        Me.txtKS.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(203, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 14)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "科室"
        '
        'txtLSH
        '
        Me.txtLSH.Location = New System.Drawing.Point(60, 9)
        Me.txtLSH.Name = "txtLSH"
        Me.txtLSH.Size = New System.Drawing.Size(137, 23)
        Me.txtLSH.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(304, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "日期"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "流水号"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(345, 9)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(154, 23)
        Me.dtpDate.TabIndex = 4
        '
        'dgvLSH
        '
        Me.dgvLSH.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.dgvLSH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLSH.Location = New System.Drawing.Point(60, 63)
        Me.dgvLSH.Name = "dgvLSH"
        Me.dgvLSH.ReadOnly = True
        Me.dgvLSH.RowHeadersVisible = False
        Me.dgvLSH.RowTemplate.Height = 23
        Me.dgvLSH.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLSH.Size = New System.Drawing.Size(462, 142)
        Me.dgvLSH.TabIndex = 3
        Me.dgvLSH.Visible = False
        '
        'grbFYB
        '
        Me.grbFYB.Controls.Add(Me.dgvFYB)
        Me.grbFYB.Dock = System.Windows.Forms.DockStyle.Right
        Me.grbFYB.Location = New System.Drawing.Point(697, 73)
        Me.grbFYB.Name = "grbFYB"
        Me.grbFYB.Size = New System.Drawing.Size(200, 207)
        Me.grbFYB.TabIndex = 6
        Me.grbFYB.TabStop = False
        Me.grbFYB.Text = "非医保目录"
        '
        'dgvFYB
        '
        Me.dgvFYB.AllowUserToAddRows = False
        Me.dgvFYB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvFYB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFYB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFYB.Location = New System.Drawing.Point(3, 17)
        Me.dgvFYB.Name = "dgvFYB"
        Me.dgvFYB.ReadOnly = True
        Me.dgvFYB.RowHeadersVisible = False
        Me.dgvFYB.RowTemplate.Height = 23
        Me.dgvFYB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFYB.Size = New System.Drawing.Size(194, 187)
        Me.dgvFYB.TabIndex = 0
        '
        'grbYB
        '
        Me.grbYB.Controls.Add(Me.dgvYB)
        Me.grbYB.Dock = System.Windows.Forms.DockStyle.Right
        Me.grbYB.Location = New System.Drawing.Point(497, 73)
        Me.grbYB.Name = "grbYB"
        Me.grbYB.Size = New System.Drawing.Size(200, 207)
        Me.grbYB.TabIndex = 5
        Me.grbYB.TabStop = False
        Me.grbYB.Text = "医保目录"
        '
        'dgvYB
        '
        Me.dgvYB.AllowUserToAddRows = False
        Me.dgvYB.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvYB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvYB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvYB.Location = New System.Drawing.Point(3, 17)
        Me.dgvYB.Name = "dgvYB"
        Me.dgvYB.ReadOnly = True
        Me.dgvYB.RowHeadersVisible = False
        Me.dgvYB.RowTemplate.Height = 23
        Me.dgvYB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvYB.Size = New System.Drawing.Size(194, 187)
        Me.dgvYB.TabIndex = 0
        '
        'grbMX
        '
        Me.grbMX.Controls.Add(Me.dgvMX)
        Me.grbMX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbMX.Location = New System.Drawing.Point(0, 73)
        Me.grbMX.Name = "grbMX"
        Me.grbMX.Size = New System.Drawing.Size(497, 207)
        Me.grbMX.TabIndex = 1
        Me.grbMX.TabStop = False
        Me.grbMX.Text = "处方明细"
        '
        'FrmMZBX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(897, 491)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.dgvLSH)
        Me.Controls.Add(Me.grbMX)
        Me.Controls.Add(Me.grbYB)
        Me.Controls.Add(Me.grbFYB)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmMZBX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合门诊报销"
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctmInfo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvLSH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbFYB.ResumeLayout(False)
        CType(Me.dgvFYB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbYB.ResumeLayout(False)
        CType(Me.dgvYB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMX.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtDWMC As System.Windows.Forms.TextBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtXJ As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtZH As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtJSJZ As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMZJZ As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtJJ As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtZJE As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSFCX As System.Windows.Forms.Button
    Friend WithEvents btnGHCX As System.Windows.Forms.Button
    Friend WithEvents btnMZSF As System.Windows.Forms.Button
    Friend WithEvents btnGH As System.Windows.Forms.Button
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvMX As System.Windows.Forms.DataGridView
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ctmInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtGHJE As System.Windows.Forms.TextBox
    Friend WithEvents txtKH As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnJB As System.Windows.Forms.Button
    Friend WithEvents txtFPH As System.Windows.Forms.TextBox
    Friend WithEvents txtXB As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKS As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtJBBM As System.Windows.Forms.TextBox
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvLSH As System.Windows.Forms.DataGridView
    Friend WithEvents txtZY As System.Windows.Forms.TextBox
    Friend WithEvents txtDQMC As System.Windows.Forms.TextBox
    Friend WithEvents txtGHLSH As System.Windows.Forms.TextBox
    Friend WithEvents grbFYB As System.Windows.Forms.GroupBox
    Friend WithEvents dgvFYB As System.Windows.Forms.DataGridView
    Friend WithEvents grbYB As System.Windows.Forms.GroupBox
    Friend WithEvents dgvYB As System.Windows.Forms.DataGridView
    Friend WithEvents grbMX As System.Windows.Forms.GroupBox
    Friend WithEvents txtYYJM As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtDBBC As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtZLFZF As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtZLFBC As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtCLJZ As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cboYLLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtZHYE As System.Windows.Forms.TextBox
    Friend WithEvents txtDJLSH As System.Windows.Forms.TextBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGS_RYDJ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGS_RYDJ))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtRYZD = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpCSRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label16 = New System.Windows.Forms.Label()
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
        Me.txtYSXM = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpRYRQ = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.txtZYH = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.cboLYZT = New System.Windows.Forms.ComboBox()
        Me.txtNHDJH = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboJZLX = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtNHXM = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtGRXH = New System.Windows.Forms.TextBox()
        Me.btnJB = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtJBBM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dgvJB = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grbWK = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtJM = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboJZKS = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboYJKS = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboDQ = New System.Windows.Forms.ComboBox()
        Me.cboYLZH = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtYLZH = New System.Windows.Forms.TextBox()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnZYH = New System.Windows.Forms.Button()
        Me.btnQD = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnCheck = New System.Windows.Forms.Button()
        Me.dgvJTCY = New System.Windows.Forms.DataGridView()
        Me.dgvGRXX = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnRead = New System.Windows.Forms.Button()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbWK.SuspendLayout()
        CType(Me.dgvJTCY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvGRXX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtRYZD)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.dtpCSRQ)
        Me.GroupBox1.Controls.Add(Me.Label16)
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
        Me.GroupBox1.Controls.Add(Me.txtYSXM)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.dtpRYRQ)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.btnCX)
        Me.GroupBox1.Controls.Add(Me.txtZYH)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(581, 110)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "住院信息"
        '
        'txtRYZD
        '
        Me.txtRYZD.Location = New System.Drawing.Point(228, 79)
        Me.txtRYZD.Name = "txtRYZD"
        Me.txtRYZD.Size = New System.Drawing.Size(134, 21)
        Me.txtRYZD.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(190, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "诊断"
        '
        'dtpCSRQ
        '
        Me.dtpCSRQ.Location = New System.Drawing.Point(68, 78)
        Me.dtpCSRQ.Name = "dtpCSRQ"
        Me.dtpCSRQ.Size = New System.Drawing.Size(113, 21)
        Me.dtpCSRQ.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 12)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "出生日期"
        '
        'txtKS
        '
        Me.txtKS.Location = New System.Drawing.Point(427, 78)
        Me.txtKS.Name = "txtKS"
        Me.txtKS.Size = New System.Drawing.Size(138, 21)
        Me.txtKS.TabIndex = 20
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(368, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "住院科室"
        '
        'txtAge
        '
        Me.txtAge.Location = New System.Drawing.Point(317, 51)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(45, 21)
        Me.txtAge.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(282, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "年龄"
        '
        'txtSex
        '
        Me.txtSex.Location = New System.Drawing.Point(228, 51)
        Me.txtSex.Name = "txtSex"
        Me.txtSex.Size = New System.Drawing.Size(48, 21)
        Me.txtSex.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(190, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "性别"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(68, 51)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(113, 21)
        Me.txtName.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(30, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "姓名"
        '
        'txtRYCS
        '
        Me.txtRYCS.Location = New System.Drawing.Point(228, 24)
        Me.txtRYCS.Name = "txtRYCS"
        Me.txtRYCS.Size = New System.Drawing.Size(134, 21)
        Me.txtRYCS.TabIndex = 4
        Me.txtRYCS.Text = "1"
        Me.txtRYCS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(190, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "次数"
        '
        'txtYSXM
        '
        Me.txtYSXM.Location = New System.Drawing.Point(427, 51)
        Me.txtYSXM.Name = "txtYSXM"
        Me.txtYSXM.Size = New System.Drawing.Size(138, 21)
        Me.txtYSXM.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(368, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "主治医师"
        '
        'dtpRYRQ
        '
        Me.dtpRYRQ.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpRYRQ.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRYRQ.Location = New System.Drawing.Point(427, 24)
        Me.dtpRYRQ.Name = "dtpRYRQ"
        Me.dtpRYRQ.Size = New System.Drawing.Size(138, 21)
        Me.dtpRYRQ.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(368, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "入院日期"
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(160, 23)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(24, 23)
        Me.btnCX.TabIndex = 2
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(68, 24)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(93, 21)
        Me.txtZYH.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "住院号"
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(252, 47)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(110, 21)
        Me.txtTel.TabIndex = 9
        '
        'cboLYZT
        '
        Me.cboLYZT.FormattingEnabled = True
        Me.cboLYZT.Items.AddRange(New Object() {"1-危", "2-急", "3-一般", "9-其他"})
        Me.cboLYZT.Location = New System.Drawing.Point(427, 74)
        Me.cboLYZT.Name = "cboLYZT"
        Me.cboLYZT.Size = New System.Drawing.Size(138, 20)
        Me.cboLYZT.TabIndex = 17
        '
        'txtNHDJH
        '
        Me.txtNHDJH.Location = New System.Drawing.Point(427, 100)
        Me.txtNHDJH.Name = "txtNHDJH"
        Me.txtNHDJH.ReadOnly = True
        Me.txtNHDJH.Size = New System.Drawing.Size(138, 21)
        Me.txtNHDJH.TabIndex = 23
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(193, 51)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 12)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "联系电话"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(380, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 12)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "登记号"
        '
        'cboJZLX
        '
        Me.cboJZLX.FormattingEnabled = True
        Me.cboJZLX.Items.AddRange(New Object() {"2-住院", "5-正常分娩住院", "9-其他"})
        Me.cboJZLX.Location = New System.Drawing.Point(427, 47)
        Me.cboJZLX.Name = "cboJZLX"
        Me.cboJZLX.Size = New System.Drawing.Size(138, 20)
        Me.cboJZLX.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(368, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "来院状态"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(368, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 12)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "就诊类型"
        '
        'txtNHXM
        '
        Me.txtNHXM.Location = New System.Drawing.Point(68, 100)
        Me.txtNHXM.Name = "txtNHXM"
        Me.txtNHXM.ReadOnly = True
        Me.txtNHXM.Size = New System.Drawing.Size(113, 21)
        Me.txtNHXM.TabIndex = 19
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 12)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "农合姓名"
        '
        'txtGRXH
        '
        Me.txtGRXH.Location = New System.Drawing.Point(252, 100)
        Me.txtGRXH.Name = "txtGRXH"
        Me.txtGRXH.ReadOnly = True
        Me.txtGRXH.Size = New System.Drawing.Size(110, 21)
        Me.txtGRXH.TabIndex = 21
        '
        'btnJB
        '
        Me.btnJB.Image = CType(resources.GetObject("btnJB.Image"), System.Drawing.Image)
        Me.btnJB.Location = New System.Drawing.Point(157, 46)
        Me.btnJB.Name = "btnJB"
        Me.btnJB.Size = New System.Drawing.Size(24, 23)
        Me.btnJB.TabIndex = 7
        Me.btnJB.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(193, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 12)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "成员序号"
        '
        'txtJBBM
        '
        Me.txtJBBM.Location = New System.Drawing.Point(68, 47)
        Me.txtJBBM.Name = "txtJBBM"
        Me.txtJBBM.Size = New System.Drawing.Size(93, 21)
        Me.txtJBBM.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "疾病编码"
        '
        'dgvJB
        '
        Me.dgvJB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJB.Location = New System.Drawing.Point(599, 50)
        Me.dgvJB.Name = "dgvJB"
        Me.dgvJB.ReadOnly = True
        Me.dgvJB.RowHeadersVisible = False
        Me.dgvJB.RowTemplate.Height = 23
        Me.dgvJB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJB.Size = New System.Drawing.Size(185, 306)
        Me.dgvJB.TabIndex = 4
        Me.dgvJB.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(356, 362)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 23)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grbWK
        '
        Me.grbWK.Controls.Add(Me.Label23)
        Me.grbWK.Controls.Add(Me.txtJM)
        Me.grbWK.Controls.Add(Me.Label5)
        Me.grbWK.Controls.Add(Me.cboJZKS)
        Me.grbWK.Controls.Add(Me.txtNHDJH)
        Me.grbWK.Controls.Add(Me.Label6)
        Me.grbWK.Controls.Add(Me.Label20)
        Me.grbWK.Controls.Add(Me.cboYJKS)
        Me.grbWK.Controls.Add(Me.txtTel)
        Me.grbWK.Controls.Add(Me.Label2)
        Me.grbWK.Controls.Add(Me.cboLYZT)
        Me.grbWK.Controls.Add(Me.cboDQ)
        Me.grbWK.Controls.Add(Me.cboYLZH)
        Me.grbWK.Controls.Add(Me.btnJB)
        Me.grbWK.Controls.Add(Me.Label21)
        Me.grbWK.Controls.Add(Me.txtNHXM)
        Me.grbWK.Controls.Add(Me.Label9)
        Me.grbWK.Controls.Add(Me.txtYLZH)
        Me.grbWK.Controls.Add(Me.Label17)
        Me.grbWK.Controls.Add(Me.cboJZLX)
        Me.grbWK.Controls.Add(Me.Label15)
        Me.grbWK.Controls.Add(Me.Label22)
        Me.grbWK.Controls.Add(Me.txtGRXH)
        Me.grbWK.Controls.Add(Me.txtJBBM)
        Me.grbWK.Controls.Add(Me.Label4)
        Me.grbWK.Controls.Add(Me.Label18)
        Me.grbWK.Location = New System.Drawing.Point(12, 166)
        Me.grbWK.Name = "grbWK"
        Me.grbWK.Size = New System.Drawing.Size(581, 155)
        Me.grbWK.TabIndex = 0
        Me.grbWK.TabStop = False
        Me.grbWK.Text = "农合入院"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 130)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 12)
        Me.Label23.TabIndex = 69
        Me.Label23.Text = "读卡信息"
        '
        'txtJM
        '
        Me.txtJM.Location = New System.Drawing.Point(68, 127)
        Me.txtJM.Name = "txtJM"
        Me.txtJM.ReadOnly = True
        Me.txtJM.Size = New System.Drawing.Size(113, 21)
        Me.txtJM.TabIndex = 68
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "一级科室"
        '
        'cboJZKS
        '
        Me.cboJZKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJZKS.FormattingEnabled = True
        Me.cboJZKS.Location = New System.Drawing.Point(252, 74)
        Me.cboJZKS.Name = "cboJZKS"
        Me.cboJZKS.Size = New System.Drawing.Size(110, 20)
        Me.cboJZKS.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(193, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "就诊科室"
        '
        'cboYJKS
        '
        Me.cboYJKS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYJKS.FormattingEnabled = True
        Me.cboYJKS.Location = New System.Drawing.Point(68, 74)
        Me.cboYJKS.Name = "cboYJKS"
        Me.cboYJKS.Size = New System.Drawing.Size(113, 20)
        Me.cboYJKS.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(368, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "所属地区"
        '
        'cboDQ
        '
        Me.cboDQ.FormattingEnabled = True
        Me.cboDQ.Items.AddRange(New Object() {"620000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘肃省", "620100" & Global.Microsoft.VisualBasic.ChrW(9) & "兰州市", "620103" & Global.Microsoft.VisualBasic.ChrW(9) & "七里河区", "620104" & Global.Microsoft.VisualBasic.ChrW(9) & "西固区", "620105" & Global.Microsoft.VisualBasic.ChrW(9) & "安宁区", "620111" & Global.Microsoft.VisualBasic.ChrW(9) & "红古区", "620121" & Global.Microsoft.VisualBasic.ChrW(9) & "永登县", "620122" & Global.Microsoft.VisualBasic.ChrW(9) & "皋兰县", "620123" & Global.Microsoft.VisualBasic.ChrW(9) & "榆中县", "620200" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市", "620300" & Global.Microsoft.VisualBasic.ChrW(9) & "金昌市", "620302" & Global.Microsoft.VisualBasic.ChrW(9) &
            "金川区", "620321" & Global.Microsoft.VisualBasic.ChrW(9) & "永昌县", "620400" & Global.Microsoft.VisualBasic.ChrW(9) & "白银市", "620402" & Global.Microsoft.VisualBasic.ChrW(9) & "白银区", "620403" & Global.Microsoft.VisualBasic.ChrW(9) & "平川区", "620421" & Global.Microsoft.VisualBasic.ChrW(9) & "靖远县", "620422" & Global.Microsoft.VisualBasic.ChrW(9) & "会宁县", "620423" & Global.Microsoft.VisualBasic.ChrW(9) & "景泰县", "620500" & Global.Microsoft.VisualBasic.ChrW(9) & "天水市", "620502" & Global.Microsoft.VisualBasic.ChrW(9) & "秦州区", "620503" & Global.Microsoft.VisualBasic.ChrW(9) & "麦积区", "620521" & Global.Microsoft.VisualBasic.ChrW(9) & "清水县", "620522" & Global.Microsoft.VisualBasic.ChrW(9) & "秦安县", "620523" & Global.Microsoft.VisualBasic.ChrW(9) & "甘谷县", "620524" & Global.Microsoft.VisualBasic.ChrW(9) & "武山县", "620525" & Global.Microsoft.VisualBasic.ChrW(9) & "张家川回族自治县", "620600" & Global.Microsoft.VisualBasic.ChrW(9) & "武威市", "620602" & Global.Microsoft.VisualBasic.ChrW(9) &
            "凉州区", "620621" & Global.Microsoft.VisualBasic.ChrW(9) & "民勤县", "620622" & Global.Microsoft.VisualBasic.ChrW(9) & "古浪县", "620623" & Global.Microsoft.VisualBasic.ChrW(9) & "天祝县", "620700" & Global.Microsoft.VisualBasic.ChrW(9) & "张掖市", "620702" & Global.Microsoft.VisualBasic.ChrW(9) & "甘州区", "620721" & Global.Microsoft.VisualBasic.ChrW(9) & "肃南县", "620722" & Global.Microsoft.VisualBasic.ChrW(9) & "民乐县", "620723" & Global.Microsoft.VisualBasic.ChrW(9) & "临泽县", "620724" & Global.Microsoft.VisualBasic.ChrW(9) & "高台县", "620725" & Global.Microsoft.VisualBasic.ChrW(9) & "山丹县", "620800" & Global.Microsoft.VisualBasic.ChrW(9) & "平凉市", "620802" & Global.Microsoft.VisualBasic.ChrW(9) & "崆峒区", "620821" & Global.Microsoft.VisualBasic.ChrW(9) & "泾川县", "620822" & Global.Microsoft.VisualBasic.ChrW(9) &
            "灵台县", "620823" & Global.Microsoft.VisualBasic.ChrW(9) & "崇信县", "620824" & Global.Microsoft.VisualBasic.ChrW(9) & "华亭县", "620825" & Global.Microsoft.VisualBasic.ChrW(9) & "庄浪县", "620826" & Global.Microsoft.VisualBasic.ChrW(9) & "静宁县", "620900" & Global.Microsoft.VisualBasic.ChrW(9) & "酒泉市", "620902" & Global.Microsoft.VisualBasic.ChrW(9) & "肃州区", "620921" & Global.Microsoft.VisualBasic.ChrW(9) & "金塔县", "620922" & Global.Microsoft.VisualBasic.ChrW(9) & "安西县", "620923" & Global.Microsoft.VisualBasic.ChrW(9) & "肃北蒙古族自治县", "620924" & Global.Microsoft.VisualBasic.ChrW(9) & "阿克塞哈萨克族自治县", "620981" & Global.Microsoft.VisualBasic.ChrW(9) & "玉门市", "620982" & Global.Microsoft.VisualBasic.ChrW(9) & "敦煌市", "621000" & Global.Microsoft.VisualBasic.ChrW(9) & "庆阳市", "621002" & Global.Microsoft.VisualBasic.ChrW(9) &
            "西峰区", "621021" & Global.Microsoft.VisualBasic.ChrW(9) & "庆城县", "621022" & Global.Microsoft.VisualBasic.ChrW(9) & "环县", "621023" & Global.Microsoft.VisualBasic.ChrW(9) & "华池县", "621024" & Global.Microsoft.VisualBasic.ChrW(9) & "合水县", "621025" & Global.Microsoft.VisualBasic.ChrW(9) & "正宁县", "621026" & Global.Microsoft.VisualBasic.ChrW(9) & "宁县", "621027" & Global.Microsoft.VisualBasic.ChrW(9) & "镇原县", "621100" & Global.Microsoft.VisualBasic.ChrW(9) & "定西市", "621102" & Global.Microsoft.VisualBasic.ChrW(9) & "安定区", "621121" & Global.Microsoft.VisualBasic.ChrW(9) & "通渭县", "621122" & Global.Microsoft.VisualBasic.ChrW(9) & "陇西县", "621123" & Global.Microsoft.VisualBasic.ChrW(9) & "渭源县", "621124" & Global.Microsoft.VisualBasic.ChrW(9) & "临洮县", "621125" & Global.Microsoft.VisualBasic.ChrW(9) & "漳县", "621126" &
            Global.Microsoft.VisualBasic.ChrW(9) & "岷县", "621200" & Global.Microsoft.VisualBasic.ChrW(9) & "陇南市", "621202" & Global.Microsoft.VisualBasic.ChrW(9) & "武都区", "621223" & Global.Microsoft.VisualBasic.ChrW(9) & "宕昌县", "621221" & Global.Microsoft.VisualBasic.ChrW(9) & "成县", "621224" & Global.Microsoft.VisualBasic.ChrW(9) & "康县", "621222" & Global.Microsoft.VisualBasic.ChrW(9) & "文县", "621225" & Global.Microsoft.VisualBasic.ChrW(9) & "西和县", "621226" & Global.Microsoft.VisualBasic.ChrW(9) & "礼县", "621228" & Global.Microsoft.VisualBasic.ChrW(9) & "两当县", "621227" & Global.Microsoft.VisualBasic.ChrW(9) & "徽县", "622900" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏回族自治州", "622901" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏市", "622921" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏县", "622922" & Global.Microsoft.VisualBasic.ChrW(9) &
            "康乐县", "622923" & Global.Microsoft.VisualBasic.ChrW(9) & "永靖县", "622924" & Global.Microsoft.VisualBasic.ChrW(9) & "广河县", "622925" & Global.Microsoft.VisualBasic.ChrW(9) & "和政县", "622926" & Global.Microsoft.VisualBasic.ChrW(9) & "东乡县", "622927" & Global.Microsoft.VisualBasic.ChrW(9) & "积石山保安族东乡族撒拉族自治县", "623000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘南藏族自治州", "623001" & Global.Microsoft.VisualBasic.ChrW(9) & "合作市", "623021" & Global.Microsoft.VisualBasic.ChrW(9) & "临潭县", "623022" & Global.Microsoft.VisualBasic.ChrW(9) & "卓尼县", "623023" & Global.Microsoft.VisualBasic.ChrW(9) & "舟曲县", "623024" & Global.Microsoft.VisualBasic.ChrW(9) & "迭部县", "623025" & Global.Microsoft.VisualBasic.ChrW(9) & "玛曲县", "623026" & Global.Microsoft.VisualBasic.ChrW(9) & "碌曲县", "623027" & Global.Microsoft.VisualBasic.ChrW(9) & "夏河县", "620201" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市"})
        Me.cboDQ.Location = New System.Drawing.Point(427, 20)
        Me.cboDQ.Name = "cboDQ"
        Me.cboDQ.Size = New System.Drawing.Size(138, 20)
        Me.cboDQ.TabIndex = 4
        '
        'cboYLZH
        '
        Me.cboYLZH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYLZH.FormattingEnabled = True
        Me.cboYLZH.Items.AddRange(New Object() {"新医疗证号", "旧医疗证号", "验证卡号"})
        Me.cboYLZH.Location = New System.Drawing.Point(68, 20)
        Me.cboYLZH.Name = "cboYLZH"
        Me.cboYLZH.Size = New System.Drawing.Size(113, 20)
        Me.cboYLZH.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "查询类型"
        '
        'txtYLZH
        '
        Me.txtYLZH.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYLZH.Location = New System.Drawing.Point(192, 20)
        Me.txtYLZH.Name = "txtYLZH"
        Me.txtYLZH.Size = New System.Drawing.Size(170, 21)
        Me.txtYLZH.TabIndex = 0
        '
        'btnDel
        '
        Me.btnDel.Image = CType(resources.GetObject("btnDel.Image"), System.Drawing.Image)
        Me.btnDel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDel.Location = New System.Drawing.Point(264, 362)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(86, 23)
        Me.btnDel.TabIndex = 13
        Me.btnDel.Text = "删除入院"
        Me.btnDel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(172, 362)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(86, 23)
        Me.btnEdit.TabIndex = 12
        Me.btnEdit.Text = "修改入院"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(356, 333)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 23)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "保存入院"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnZYH
        '
        Me.btnZYH.Image = CType(resources.GetObject("btnZYH.Image"), System.Drawing.Image)
        Me.btnZYH.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZYH.Location = New System.Drawing.Point(264, 333)
        Me.btnZYH.Name = "btnZYH"
        Me.btnZYH.Size = New System.Drawing.Size(86, 23)
        Me.btnZYH.TabIndex = 8
        Me.btnZYH.Text = "验证住院号"
        Me.btnZYH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZYH.UseVisualStyleBackColor = True
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(80, 362)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(86, 23)
        Me.btnQD.TabIndex = 11
        Me.btnQD.Text = "登录"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
        Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind.Location = New System.Drawing.Point(172, 333)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(86, 23)
        Me.btnFind.TabIndex = 6
        Me.btnFind.Text = "查询(&R)"
        Me.btnFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnCheck
        '
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCheck.Location = New System.Drawing.Point(448, 333)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(86, 23)
        Me.btnCheck.TabIndex = 7
        Me.btnCheck.Text = "验证住院"
        Me.btnCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCheck.UseVisualStyleBackColor = True
        Me.btnCheck.Visible = False
        '
        'dgvJTCY
        '
        Me.dgvJTCY.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvJTCY.Location = New System.Drawing.Point(599, 50)
        Me.dgvJTCY.Name = "dgvJTCY"
        Me.dgvJTCY.ReadOnly = True
        Me.dgvJTCY.RowHeadersVisible = False
        Me.dgvJTCY.RowTemplate.Height = 23
        Me.dgvJTCY.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvJTCY.Size = New System.Drawing.Size(185, 306)
        Me.dgvJTCY.TabIndex = 3
        Me.dgvJTCY.Visible = False
        '
        'dgvGRXX
        '
        Me.dgvGRXX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGRXX.Location = New System.Drawing.Point(599, 50)
        Me.dgvGRXX.Name = "dgvGRXX"
        Me.dgvGRXX.ReadOnly = True
        Me.dgvGRXX.RowHeadersVisible = False
        Me.dgvGRXX.RowTemplate.Height = 23
        Me.dgvGRXX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvGRXX.Size = New System.Drawing.Size(185, 306)
        Me.dgvGRXX.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(795, 39)
        Me.Panel1.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(324, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 26)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "农合入院登记"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(599, 62)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(185, 236)
        Me.WebBrowser1.TabIndex = 66
        Me.WebBrowser1.Url = New System.Uri("file:///D:/ReadCard.htm", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'btnRead
        '
        Me.btnRead.Image = CType(resources.GetObject("btnRead.Image"), System.Drawing.Image)
        Me.btnRead.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRead.Location = New System.Drawing.Point(80, 333)
        Me.btnRead.Name = "btnRead"
        Me.btnRead.Size = New System.Drawing.Size(86, 23)
        Me.btnRead.TabIndex = 67
        Me.btnRead.Text = "读卡(&R)"
        Me.btnRead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRead.UseVisualStyleBackColor = True
        '
        'txtOut
        '
        Me.txtOut.Location = New System.Drawing.Point(599, 335)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.Size = New System.Drawing.Size(185, 50)
        Me.txtOut.TabIndex = 71
        '
        'FrmGS_RYDJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 401)
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.btnRead)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgvJTCY)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnZYH)
        Me.Controls.Add(Me.btnQD)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnCheck)
        Me.Controls.Add(Me.grbWK)
        Me.Controls.Add(Me.dgvJB)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgvGRXX)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmGS_RYDJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合入院登记"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvJB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbWK.ResumeLayout(False)
        Me.grbWK.PerformLayout()
        CType(Me.dgvJTCY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvGRXX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNHXM As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnJB As System.Windows.Forms.Button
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
    Friend WithEvents txtJBBM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpRYRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvJB As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtGRXH As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grbWK As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboLYZT As System.Windows.Forms.ComboBox
    Friend WithEvents cboDQ As System.Windows.Forms.ComboBox
    Friend WithEvents cboYLZH As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtYLZH As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnZYH As System.Windows.Forms.Button
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents dgvJTCY As System.Windows.Forms.DataGridView
    Friend WithEvents dgvGRXX As System.Windows.Forms.DataGridView
    Friend WithEvents txtNHDJH As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cboJZLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboJZKS As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboYJKS As System.Windows.Forms.ComboBox
    Friend WithEvents txtRYZD As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnRead As System.Windows.Forms.Button
    Friend WithEvents txtJM As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
End Class

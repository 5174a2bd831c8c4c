<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGS_RJZ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGS_RJZ))
        Me.btnQD = New System.Windows.Forms.Button
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnMX = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.dgvBR = New System.Windows.Forms.DataGridView
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.tsbSX = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnTest = New System.Windows.Forms.Button
        Me.btnOne = New System.Windows.Forms.Button
        Me.txtDJH = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboDQ = New System.Windows.Forms.ComboBox
        Me.txtZYH = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnAll = New System.Windows.Forms.Button
        Me.btnSC = New System.Windows.Forms.Button
        Me.txtSum = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgvBR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnQD
        '
        Me.btnQD.Location = New System.Drawing.Point(430, 8)
        Me.btnQD.Name = "btnQD"
        Me.btnQD.Size = New System.Drawing.Size(75, 23)
        Me.btnQD.TabIndex = 84
        Me.btnQD.Text = "登录"
        Me.btnQD.UseVisualStyleBackColor = True
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(259, 39)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 346)
        Me.Splitter1.TabIndex = 21
        Me.Splitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(874, 39)
        Me.Panel1.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(365, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(142, 19)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "农合病人日记账"
        '
        'btnMX
        '
        Me.btnMX.Location = New System.Drawing.Point(187, 35)
        Me.btnMX.Name = "btnMX"
        Me.btnMX.Size = New System.Drawing.Size(75, 23)
        Me.btnMX.TabIndex = 26
        Me.btnMX.Text = "查询明细"
        Me.btnMX.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(430, 35)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dgvBR)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(259, 346)
        Me.Panel2.TabIndex = 20
        '
        'dgvBR
        '
        Me.dgvBR.AllowUserToAddRows = False
        Me.dgvBR.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvBR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBR.Location = New System.Drawing.Point(0, 21)
        Me.dgvBR.Name = "dgvBR"
        Me.dgvBR.ReadOnly = True
        Me.dgvBR.RowTemplate.Height = 23
        Me.dgvBR.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvBR.Size = New System.Drawing.Size(259, 325)
        Me.dgvBR.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(259, 21)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = "农合病人信息"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tsbSX
        '
        Me.tsbSX.Location = New System.Drawing.Point(268, 35)
        Me.tsbSX.Name = "tsbSX"
        Me.tsbSX.Size = New System.Drawing.Size(75, 23)
        Me.tsbSX.TabIndex = 19
        Me.tsbSX.Text = "刷新"
        Me.tsbSX.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnTest)
        Me.Panel4.Controls.Add(Me.btnOne)
        Me.Panel4.Controls.Add(Me.txtDJH)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.cboDQ)
        Me.Panel4.Controls.Add(Me.btnQD)
        Me.Panel4.Controls.Add(Me.btnMX)
        Me.Panel4.Controls.Add(Me.btnClose)
        Me.Panel4.Controls.Add(Me.tsbSX)
        Me.Panel4.Controls.Add(Me.txtZYH)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.btnDel)
        Me.Panel4.Controls.Add(Me.btnAll)
        Me.Panel4.Controls.Add(Me.btnSC)
        Me.Panel4.Controls.Add(Me.txtSum)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 250)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(615, 96)
        Me.Panel4.TabIndex = 11
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(349, 62)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(75, 23)
        Me.btnTest.TabIndex = 90
        Me.btnTest.Text = "上传测试"
        Me.btnTest.UseVisualStyleBackColor = True
        Me.btnTest.Visible = False
        '
        'btnOne
        '
        Me.btnOne.Location = New System.Drawing.Point(349, 8)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(75, 23)
        Me.btnOne.TabIndex = 89
        Me.btnOne.Text = "单条作废"
        Me.btnOne.UseVisualStyleBackColor = True
        '
        'txtDJH
        '
        Me.txtDJH.Location = New System.Drawing.Point(187, 63)
        Me.txtDJH.Name = "txtDJH"
        Me.txtDJH.ReadOnly = True
        Me.txtDJH.Size = New System.Drawing.Size(156, 21)
        Me.txtDJH.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "病人地区"
        '
        'cboDQ
        '
        Me.cboDQ.FormattingEnabled = True
        Me.cboDQ.Items.AddRange(New Object() {"620000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘肃省", "620100" & Global.Microsoft.VisualBasic.ChrW(9) & "兰州市", "620103" & Global.Microsoft.VisualBasic.ChrW(9) & "七里河区", "620104" & Global.Microsoft.VisualBasic.ChrW(9) & "西固区", "620105" & Global.Microsoft.VisualBasic.ChrW(9) & "安宁区", "620111" & Global.Microsoft.VisualBasic.ChrW(9) & "红古区", "620121" & Global.Microsoft.VisualBasic.ChrW(9) & "永登县", "620122" & Global.Microsoft.VisualBasic.ChrW(9) & "皋兰县", "620123" & Global.Microsoft.VisualBasic.ChrW(9) & "榆中县", "620200" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市", "620300" & Global.Microsoft.VisualBasic.ChrW(9) & "金昌市", "620302" & Global.Microsoft.VisualBasic.ChrW(9) & "金川区", "620321" & Global.Microsoft.VisualBasic.ChrW(9) & "永昌县", "620400" & Global.Microsoft.VisualBasic.ChrW(9) & "白银市", "620402" & Global.Microsoft.VisualBasic.ChrW(9) & "白银区", "620403" & Global.Microsoft.VisualBasic.ChrW(9) & "平川区", "620421" & Global.Microsoft.VisualBasic.ChrW(9) & "靖远县", "620422" & Global.Microsoft.VisualBasic.ChrW(9) & "会宁县", "620423" & Global.Microsoft.VisualBasic.ChrW(9) & "景泰县", "620500" & Global.Microsoft.VisualBasic.ChrW(9) & "天水市", "620502" & Global.Microsoft.VisualBasic.ChrW(9) & "秦州区", "620503" & Global.Microsoft.VisualBasic.ChrW(9) & "麦积区", "620521" & Global.Microsoft.VisualBasic.ChrW(9) & "清水县", "620522" & Global.Microsoft.VisualBasic.ChrW(9) & "秦安县", "620523" & Global.Microsoft.VisualBasic.ChrW(9) & "甘谷县", "620524" & Global.Microsoft.VisualBasic.ChrW(9) & "武山县", "620525" & Global.Microsoft.VisualBasic.ChrW(9) & "张家川回族自治县", "620600" & Global.Microsoft.VisualBasic.ChrW(9) & "武威市", "620602" & Global.Microsoft.VisualBasic.ChrW(9) & "凉州区", "620621" & Global.Microsoft.VisualBasic.ChrW(9) & "民勤县", "620622" & Global.Microsoft.VisualBasic.ChrW(9) & "古浪县", "620623" & Global.Microsoft.VisualBasic.ChrW(9) & "天祝县", "620700" & Global.Microsoft.VisualBasic.ChrW(9) & "张掖市", "620702" & Global.Microsoft.VisualBasic.ChrW(9) & "甘州区", "620721" & Global.Microsoft.VisualBasic.ChrW(9) & "肃南县", "620722" & Global.Microsoft.VisualBasic.ChrW(9) & "民乐县", "620723" & Global.Microsoft.VisualBasic.ChrW(9) & "临泽县", "620724" & Global.Microsoft.VisualBasic.ChrW(9) & "高台县", "620725" & Global.Microsoft.VisualBasic.ChrW(9) & "山丹县", "620800" & Global.Microsoft.VisualBasic.ChrW(9) & "平凉市", "620802" & Global.Microsoft.VisualBasic.ChrW(9) & "崆峒区", "620821" & Global.Microsoft.VisualBasic.ChrW(9) & "泾川县", "620822" & Global.Microsoft.VisualBasic.ChrW(9) & "灵台县", "620823" & Global.Microsoft.VisualBasic.ChrW(9) & "崇信县", "620824" & Global.Microsoft.VisualBasic.ChrW(9) & "华亭县", "620825" & Global.Microsoft.VisualBasic.ChrW(9) & "庄浪县", "620826" & Global.Microsoft.VisualBasic.ChrW(9) & "静宁县", "620900" & Global.Microsoft.VisualBasic.ChrW(9) & "酒泉市", "620902" & Global.Microsoft.VisualBasic.ChrW(9) & "肃州区", "620921" & Global.Microsoft.VisualBasic.ChrW(9) & "金塔县", "620922" & Global.Microsoft.VisualBasic.ChrW(9) & "安西县", "620923" & Global.Microsoft.VisualBasic.ChrW(9) & "肃北蒙古族自治县", "620924" & Global.Microsoft.VisualBasic.ChrW(9) & "阿克塞哈萨克族自治县", "620981" & Global.Microsoft.VisualBasic.ChrW(9) & "玉门市", "620982" & Global.Microsoft.VisualBasic.ChrW(9) & "敦煌市", "621000" & Global.Microsoft.VisualBasic.ChrW(9) & "庆阳市", "621002" & Global.Microsoft.VisualBasic.ChrW(9) & "西峰区", "621021" & Global.Microsoft.VisualBasic.ChrW(9) & "庆城县", "621022" & Global.Microsoft.VisualBasic.ChrW(9) & "环县", "621023" & Global.Microsoft.VisualBasic.ChrW(9) & "华池县", "621024" & Global.Microsoft.VisualBasic.ChrW(9) & "合水县", "621025" & Global.Microsoft.VisualBasic.ChrW(9) & "正宁县", "621026" & Global.Microsoft.VisualBasic.ChrW(9) & "宁县", "621027" & Global.Microsoft.VisualBasic.ChrW(9) & "镇原县", "621100" & Global.Microsoft.VisualBasic.ChrW(9) & "定西市", "621102" & Global.Microsoft.VisualBasic.ChrW(9) & "安定区", "621121" & Global.Microsoft.VisualBasic.ChrW(9) & "通渭县", "621122" & Global.Microsoft.VisualBasic.ChrW(9) & "陇西县", "621123" & Global.Microsoft.VisualBasic.ChrW(9) & "渭源县", "621124" & Global.Microsoft.VisualBasic.ChrW(9) & "临洮县", "621125" & Global.Microsoft.VisualBasic.ChrW(9) & "漳县", "621126" & Global.Microsoft.VisualBasic.ChrW(9) & "岷县", "621200" & Global.Microsoft.VisualBasic.ChrW(9) & "陇南市", "621202" & Global.Microsoft.VisualBasic.ChrW(9) & "武都区", "621223" & Global.Microsoft.VisualBasic.ChrW(9) & "宕昌县", "621221" & Global.Microsoft.VisualBasic.ChrW(9) & "成县", "621224" & Global.Microsoft.VisualBasic.ChrW(9) & "康县", "621222" & Global.Microsoft.VisualBasic.ChrW(9) & "文县", "621225" & Global.Microsoft.VisualBasic.ChrW(9) & "西和县", "621226" & Global.Microsoft.VisualBasic.ChrW(9) & "礼县", "621228" & Global.Microsoft.VisualBasic.ChrW(9) & "两当县", "621227" & Global.Microsoft.VisualBasic.ChrW(9) & "徽县", "622900" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏回族自治州", "622901" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏市", "622921" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏县", "622922" & Global.Microsoft.VisualBasic.ChrW(9) & "康乐县", "622923" & Global.Microsoft.VisualBasic.ChrW(9) & "永靖县", "622924" & Global.Microsoft.VisualBasic.ChrW(9) & "广河县", "622925" & Global.Microsoft.VisualBasic.ChrW(9) & "和政县", "622926" & Global.Microsoft.VisualBasic.ChrW(9) & "东乡县", "622927" & Global.Microsoft.VisualBasic.ChrW(9) & "积石山保安族东乡族撒拉族自治县", "623000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘南藏族自治州", "623001" & Global.Microsoft.VisualBasic.ChrW(9) & "合作市", "623021" & Global.Microsoft.VisualBasic.ChrW(9) & "临潭县", "623022" & Global.Microsoft.VisualBasic.ChrW(9) & "卓尼县", "623023" & Global.Microsoft.VisualBasic.ChrW(9) & "舟曲县", "623024" & Global.Microsoft.VisualBasic.ChrW(9) & "迭部县", "623025" & Global.Microsoft.VisualBasic.ChrW(9) & "玛曲县", "623026" & Global.Microsoft.VisualBasic.ChrW(9) & "碌曲县", "623027" & Global.Microsoft.VisualBasic.ChrW(9) & "夏河县", "620201" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市"})
        Me.cboDQ.Location = New System.Drawing.Point(68, 63)
        Me.cboDQ.Name = "cboDQ"
        Me.cboDQ.Size = New System.Drawing.Size(113, 20)
        Me.cboDQ.TabIndex = 85
        '
        'txtZYH
        '
        Me.txtZYH.Location = New System.Drawing.Point(68, 36)
        Me.txtZYH.Name = "txtZYH"
        Me.txtZYH.Size = New System.Drawing.Size(113, 21)
        Me.txtZYH.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "住院号"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(268, 8)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(75, 23)
        Me.btnDel.TabIndex = 15
        Me.btnDel.Text = "明细撤消"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnAll
        '
        Me.btnAll.Location = New System.Drawing.Point(349, 35)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(75, 23)
        Me.btnAll.TabIndex = 12
        Me.btnAll.Text = "重置标志"
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'btnSC
        '
        Me.btnSC.Location = New System.Drawing.Point(187, 8)
        Me.btnSC.Name = "btnSC"
        Me.btnSC.Size = New System.Drawing.Size(75, 23)
        Me.btnSC.TabIndex = 11
        Me.btnSC.Text = "明细上报"
        Me.btnSC.UseVisualStyleBackColor = True
        '
        'txtSum
        '
        Me.txtSum.Location = New System.Drawing.Point(68, 9)
        Me.txtSum.Name = "txtSum"
        Me.txtSum.Size = New System.Drawing.Size(113, 21)
        Me.txtSum.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "合计金额"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvInfo.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Location = New System.Drawing.Point(0, 21)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(615, 229)
        Me.dgvInfo.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(615, 21)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "病人费用明细"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.dgvInfo)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(259, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(615, 346)
        Me.Panel3.TabIndex = 22
        '
        'FrmGS_RJZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 385)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmGS_RJZ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合病人日记账"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgvBR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnQD As System.Windows.Forms.Button
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnMX As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgvBR As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tsbSX As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtZYH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnAll As System.Windows.Forms.Button
    Friend WithEvents btnSC As System.Windows.Forms.Button
    Friend WithEvents txtSum As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboDQ As System.Windows.Forms.ComboBox
    Friend WithEvents txtDJH As System.Windows.Forms.TextBox
    Friend WithEvents btnOne As System.Windows.Forms.Button
    Friend WithEvents btnTest As System.Windows.Forms.Button
End Class

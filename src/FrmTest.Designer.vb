<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTest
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
        Me.btnTest = New System.Windows.Forms.Button()
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCard = New System.Windows.Forms.TextBox()
        Me.btnCard = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboDQ = New System.Windows.Forms.ComboBox()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.txtPwd = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnTest_class = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(200, 12)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(77, 23)
        Me.btnTest.TabIndex = 0
        Me.btnTest.Text = "登录测试"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'txtMsg
        '
        Me.txtMsg.Location = New System.Drawing.Point(12, 94)
        Me.txtMsg.Multiline = True
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(260, 155)
        Me.txtMsg.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "卡号"
        '
        'txtCard
        '
        Me.txtCard.Location = New System.Drawing.Point(47, 65)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(147, 21)
        Me.txtCard.TabIndex = 3
        '
        'btnCard
        '
        Me.btnCard.Location = New System.Drawing.Point(200, 64)
        Me.btnCard.Name = "btnCard"
        Me.btnCard.Size = New System.Drawing.Size(75, 23)
        Me.btnCard.TabIndex = 4
        Me.btnCard.Text = "查询"
        Me.btnCard.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "地区"
        '
        'cboDQ
        '
        Me.cboDQ.FormattingEnabled = True
        Me.cboDQ.Items.AddRange(New Object() {"620000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘肃省", _
            "620100" & Global.Microsoft.VisualBasic.ChrW(9) & "兰州市", "620103" & Global.Microsoft.VisualBasic.ChrW(9) & "七里河区", _
            "620104" & Global.Microsoft.VisualBasic.ChrW(9) & "西固区", "620105" & Global.Microsoft.VisualBasic.ChrW(9) & "安宁区", _
            "620111" & Global.Microsoft.VisualBasic.ChrW(9) & "红古区", "620121" & Global.Microsoft.VisualBasic.ChrW(9) & "永登县", _
            "620122" & Global.Microsoft.VisualBasic.ChrW(9) & "皋兰县", "620123" & Global.Microsoft.VisualBasic.ChrW(9) & "榆中县", _
            "620200" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市", "620300" & Global.Microsoft.VisualBasic.ChrW(9) & "金昌市", _
            "620302" & Global.Microsoft.VisualBasic.ChrW(9) & "金川区", "620321" & Global.Microsoft.VisualBasic.ChrW(9) & "永昌县", _
            "620400" & Global.Microsoft.VisualBasic.ChrW(9) & "白银市", "620402" & Global.Microsoft.VisualBasic.ChrW(9) & "白银区", _
            "620403" & Global.Microsoft.VisualBasic.ChrW(9) & "平川区", "620421" & Global.Microsoft.VisualBasic.ChrW(9) & "靖远县", _
            "620422" & Global.Microsoft.VisualBasic.ChrW(9) & "会宁县", "620423" & Global.Microsoft.VisualBasic.ChrW(9) & "景泰县", _
            "620500" & Global.Microsoft.VisualBasic.ChrW(9) & "天水市", "620502" & Global.Microsoft.VisualBasic.ChrW(9) & "秦州区", _
            "620503" & Global.Microsoft.VisualBasic.ChrW(9) & "麦积区", "620521" & Global.Microsoft.VisualBasic.ChrW(9) & "清水县", _
            "620522" & Global.Microsoft.VisualBasic.ChrW(9) & "秦安县", "620523" & Global.Microsoft.VisualBasic.ChrW(9) & "甘谷县", _
            "620524" & Global.Microsoft.VisualBasic.ChrW(9) & "武山县", "620525" & Global.Microsoft.VisualBasic.ChrW(9) & "张家川回族自治县", _
            "620600" & Global.Microsoft.VisualBasic.ChrW(9) & "武威市", "620602" & Global.Microsoft.VisualBasic.ChrW(9) & "凉州区", _
            "620621" & Global.Microsoft.VisualBasic.ChrW(9) & "民勤县", "620622" & Global.Microsoft.VisualBasic.ChrW(9) & "古浪县", _
            "620623" & Global.Microsoft.VisualBasic.ChrW(9) & "天祝县", "620700" & Global.Microsoft.VisualBasic.ChrW(9) & "张掖市", _
            "620702" & Global.Microsoft.VisualBasic.ChrW(9) & "甘州区", "620721" & Global.Microsoft.VisualBasic.ChrW(9) & "肃南县", _
            "620722" & Global.Microsoft.VisualBasic.ChrW(9) & "民乐县", "620723" & Global.Microsoft.VisualBasic.ChrW(9) & "临泽县", _
            "620724" & Global.Microsoft.VisualBasic.ChrW(9) & "高台县", "620725" & Global.Microsoft.VisualBasic.ChrW(9) & "山丹县", _
            "620800" & Global.Microsoft.VisualBasic.ChrW(9) & "平凉市", "620802" & Global.Microsoft.VisualBasic.ChrW(9) & "崆峒区", _
            "620821" & Global.Microsoft.VisualBasic.ChrW(9) & "泾川县", "620822" & Global.Microsoft.VisualBasic.ChrW(9) & "灵台县", _
            "620823" & Global.Microsoft.VisualBasic.ChrW(9) & "崇信县", "620824" & Global.Microsoft.VisualBasic.ChrW(9) & "华亭县", _
            "620825" & Global.Microsoft.VisualBasic.ChrW(9) & "庄浪县", "620826" & Global.Microsoft.VisualBasic.ChrW(9) & "静宁县", _
            "620900" & Global.Microsoft.VisualBasic.ChrW(9) & "酒泉市", "620902" & Global.Microsoft.VisualBasic.ChrW(9) & "肃州区", _
            "620921" & Global.Microsoft.VisualBasic.ChrW(9) & "金塔县", "620922" & Global.Microsoft.VisualBasic.ChrW(9) & "安西县", _
            "620923" & Global.Microsoft.VisualBasic.ChrW(9) & "肃北蒙古族自治县", "620924" & Global.Microsoft.VisualBasic.ChrW(9) & "阿克塞哈萨克族自治县", _
            "620981" & Global.Microsoft.VisualBasic.ChrW(9) & "玉门市", "620982" & Global.Microsoft.VisualBasic.ChrW(9) & "敦煌市", _
            "621000" & Global.Microsoft.VisualBasic.ChrW(9) & "庆阳市", "621002" & Global.Microsoft.VisualBasic.ChrW(9) & "西峰区", _
            "621021" & Global.Microsoft.VisualBasic.ChrW(9) & "庆城县", "621022" & Global.Microsoft.VisualBasic.ChrW(9) & "环县", _
            "621023" & Global.Microsoft.VisualBasic.ChrW(9) & "华池县", "621024" & Global.Microsoft.VisualBasic.ChrW(9) & "合水县", _
            "621025" & Global.Microsoft.VisualBasic.ChrW(9) & "正宁县", "621026" & Global.Microsoft.VisualBasic.ChrW(9) & "宁县", _
            "621027" & Global.Microsoft.VisualBasic.ChrW(9) & "镇原县", "621100" & Global.Microsoft.VisualBasic.ChrW(9) & "定西市", _
            "621102" & Global.Microsoft.VisualBasic.ChrW(9) & "安定区", "621121" & Global.Microsoft.VisualBasic.ChrW(9) & "通渭县", _
            "621122" & Global.Microsoft.VisualBasic.ChrW(9) & "陇西县", "621123" & Global.Microsoft.VisualBasic.ChrW(9) & "渭源县", _
            "621124" & Global.Microsoft.VisualBasic.ChrW(9) & "临洮县", "621125" & Global.Microsoft.VisualBasic.ChrW(9) & "漳县", _
            "621126" & Global.Microsoft.VisualBasic.ChrW(9) & "岷县", "621200" & Global.Microsoft.VisualBasic.ChrW(9) & "陇南市", _
            "621202" & Global.Microsoft.VisualBasic.ChrW(9) & "武都区", "621223" & Global.Microsoft.VisualBasic.ChrW(9) & "宕昌县", _
            "621221" & Global.Microsoft.VisualBasic.ChrW(9) & "成县", "621224" & Global.Microsoft.VisualBasic.ChrW(9) & "康县", _
            "621222" & Global.Microsoft.VisualBasic.ChrW(9) & "文县", "621225" & Global.Microsoft.VisualBasic.ChrW(9) & "西和县", _
            "621226" & Global.Microsoft.VisualBasic.ChrW(9) & "礼县", "621228" & Global.Microsoft.VisualBasic.ChrW(9) & "两当县", _
            "621227" & Global.Microsoft.VisualBasic.ChrW(9) & "徽县", "622900" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏回族自治州", _
            "622901" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏市", "622921" & Global.Microsoft.VisualBasic.ChrW(9) & "临夏县", _
            "622922" & Global.Microsoft.VisualBasic.ChrW(9) & "康乐县", "622923" & Global.Microsoft.VisualBasic.ChrW(9) & "永靖县", _
            "622924" & Global.Microsoft.VisualBasic.ChrW(9) & "广河县", "622925" & Global.Microsoft.VisualBasic.ChrW(9) & "和政县", _
            "622926" & Global.Microsoft.VisualBasic.ChrW(9) & "东乡县", "622927" & Global.Microsoft.VisualBasic.ChrW(9) & "积石山保安族东乡族撒拉族自治县", _
            "623000" & Global.Microsoft.VisualBasic.ChrW(9) & "甘南藏族自治州", "623001" & Global.Microsoft.VisualBasic.ChrW(9) & "合作市", _
            "623021" & Global.Microsoft.VisualBasic.ChrW(9) & "临潭县", "623022" & Global.Microsoft.VisualBasic.ChrW(9) & "卓尼县", _
            "623023" & Global.Microsoft.VisualBasic.ChrW(9) & "舟曲县", "623024" & Global.Microsoft.VisualBasic.ChrW(9) & "迭部县", _
            "623025" & Global.Microsoft.VisualBasic.ChrW(9) & "玛曲县", "623026" & Global.Microsoft.VisualBasic.ChrW(9) & "碌曲县", _
            "623027" & Global.Microsoft.VisualBasic.ChrW(9) & "夏河县", "620201" & Global.Microsoft.VisualBasic.ChrW(9) & "嘉峪关市"})
        Me.cboDQ.Location = New System.Drawing.Point(47, 39)
        Me.cboDQ.Name = "cboDQ"
        Me.cboDQ.Size = New System.Drawing.Size(147, 20)
        Me.cboDQ.TabIndex = 6
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(47, 12)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(85, 21)
        Me.txtUser.TabIndex = 10
        Me.txtUser.Text = "testuser"
        '
        'txtPwd
        '
        Me.txtPwd.Location = New System.Drawing.Point(138, 12)
        Me.txtPwd.Name = "txtPwd"
        Me.txtPwd.Size = New System.Drawing.Size(56, 21)
        Me.txtPwd.TabIndex = 11
        Me.txtPwd.Text = "<password>"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "用户"
        '
        'btnTest_class
        '
        Me.btnTest_class.Location = New System.Drawing.Point(200, 37)
        Me.btnTest_class.Name = "btnTest_class"
        Me.btnTest_class.Size = New System.Drawing.Size(75, 23)
        Me.btnTest_class.TabIndex = 13
        Me.btnTest_class.Text = "类测试"
        Me.btnTest_class.UseVisualStyleBackColor = True
        '
        'FrmTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 261)
        Me.Controls.Add(Me.btnTest_class)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPwd)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.cboDQ)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCard)
        Me.Controls.Add(Me.txtCard)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMsg)
        Me.Controls.Add(Me.btnTest)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "登录测试"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCard As System.Windows.Forms.TextBox
    Friend WithEvents btnCard As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboDQ As System.Windows.Forms.ComboBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnTest_class As System.Windows.Forms.Button
End Class

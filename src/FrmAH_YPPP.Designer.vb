<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAH_YPPP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAH_YPPP))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPY = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdbYP = New System.Windows.Forms.RadioButton()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dgvZX = New System.Windows.Forms.DataGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnGL = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtZXXM = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.prbJD = New System.Windows.Forms.ProgressBar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDG = New System.Windows.Forms.Button()
        Me.grbCX = New System.Windows.Forms.GroupBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboXM = New System.Windows.Forms.ComboBox()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnSBCX = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdbWGL = New System.Windows.Forms.RadioButton()
        Me.rdbYGL = New System.Windows.Forms.RadioButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.btnAll = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgvZX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.grbCX.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(925, 38)
        Me.Panel1.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(388, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 19)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "匹配药品数据"
        '
        'txtPY
        '
        Me.txtPY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPY.Location = New System.Drawing.Point(203, 10)
        Me.txtPY.Name = "txtPY"
        Me.txtPY.Size = New System.Drawing.Size(104, 21)
        Me.txtPY.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 56)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvInfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel6)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer1.Size = New System.Drawing.Size(911, 335)
        Me.SplitContainer1.SplitterDistance = 451
        Me.SplitContainer1.TabIndex = 4
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvInfo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dgvInfo.Location = New System.Drawing.Point(0, 44)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowHeadersVisible = False
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.Size = New System.Drawing.Size(451, 291)
        Me.dgvInfo.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.rdbYP)
        Me.Panel6.Controls.Add(Me.btnFind)
        Me.Panel6.Controls.Add(Me.rdbXM)
        Me.Panel6.Controls.Add(Me.txtPY)
        Me.Panel6.Controls.Add(Me.Label1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(451, 44)
        Me.Panel6.TabIndex = 6
        '
        'rdbYP
        '
        Me.rdbYP.AutoSize = True
        Me.rdbYP.Checked = True
        Me.rdbYP.Location = New System.Drawing.Point(6, 12)
        Me.rdbYP.Name = "rdbYP"
        Me.rdbYP.Size = New System.Drawing.Size(71, 16)
        Me.rdbYP.TabIndex = 4
        Me.rdbYP.TabStop = True
        Me.rdbYP.Text = "药品项目"
        Me.rdbYP.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
        Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind.Location = New System.Drawing.Point(313, 9)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(78, 23)
        Me.btnFind.TabIndex = 1
        Me.btnFind.Text = "HIS查询"
        Me.btnFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'rdbXM
        '
        Me.rdbXM.AutoSize = True
        Me.rdbXM.Location = New System.Drawing.Point(79, 12)
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Size = New System.Drawing.Size(71, 16)
        Me.rdbXM.TabIndex = 5
        Me.rdbXM.Text = "诊疗项目"
        Me.rdbXM.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(156, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "拼音码"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.dgvZX)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(456, 335)
        Me.Panel4.TabIndex = 3
        '
        'dgvZX
        '
        Me.dgvZX.AllowUserToAddRows = False
        Me.dgvZX.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvZX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvZX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvZX.Location = New System.Drawing.Point(0, 44)
        Me.dgvZX.Name = "dgvZX"
        Me.dgvZX.RowTemplate.Height = 23
        Me.dgvZX.Size = New System.Drawing.Size(456, 291)
        Me.dgvZX.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.btnGL)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.txtZXXM)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(456, 44)
        Me.Panel5.TabIndex = 0
        '
        'btnGL
        '
        Me.btnGL.Image = CType(resources.GetObject("btnGL.Image"), System.Drawing.Image)
        Me.btnGL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGL.Location = New System.Drawing.Point(247, 10)
        Me.btnGL.Name = "btnGL"
        Me.btnGL.Size = New System.Drawing.Size(75, 23)
        Me.btnGL.TabIndex = 3
        Me.btnGL.Text = "HIS关联"
        Me.btnGL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGL.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "中心项目"
        '
        'txtZXXM
        '
        Me.txtZXXM.Location = New System.Drawing.Point(65, 11)
        Me.txtZXXM.Name = "txtZXXM"
        Me.txtZXXM.Size = New System.Drawing.Size(176, 21)
        Me.txtZXXM.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(917, 418)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "医院项目"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.prbJD)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 391)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(911, 24)
        Me.Panel3.TabIndex = 1
        '
        'prbJD
        '
        Me.prbJD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prbJD.Location = New System.Drawing.Point(0, 0)
        Me.prbJD.Name = "prbJD"
        Me.prbJD.Size = New System.Drawing.Size(911, 24)
        Me.prbJD.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnAll)
        Me.Panel2.Controls.Add(Me.btnDG)
        Me.Panel2.Controls.Add(Me.grbCX)
        Me.Panel2.Controls.Add(Me.btnSBCX)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(911, 53)
        Me.Panel2.TabIndex = 0
        '
        'btnDG
        '
        Me.btnDG.Image = CType(resources.GetObject("btnDG.Image"), System.Drawing.Image)
        Me.btnDG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDG.Location = New System.Drawing.Point(229, 18)
        Me.btnDG.Name = "btnDG"
        Me.btnDG.Size = New System.Drawing.Size(78, 23)
        Me.btnDG.TabIndex = 81
        Me.btnDG.Text = "单条上传"
        Me.btnDG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDG.UseVisualStyleBackColor = True
        '
        'grbCX
        '
        Me.grbCX.Controls.Add(Me.dtpDate)
        Me.grbCX.Controls.Add(Me.Label3)
        Me.grbCX.Controls.Add(Me.cboXM)
        Me.grbCX.Controls.Add(Me.btnDown)
        Me.grbCX.Dock = System.Windows.Forms.DockStyle.Right
        Me.grbCX.Location = New System.Drawing.Point(481, 0)
        Me.grbCX.Name = "grbCX"
        Me.grbCX.Size = New System.Drawing.Size(428, 51)
        Me.grbCX.TabIndex = 78
        Me.grbCX.TabStop = False
        Me.grbCX.Text = "农合下载"
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(65, 18)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(111, 21)
        Me.dtpDate.TabIndex = 77
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "开始日期"
        '
        'cboXM
        '
        Me.cboXM.FormattingEnabled = True
        Me.cboXM.Items.AddRange(New Object() {"01-药品及诊疗项目", "02-疾病信息"})
        Me.cboXM.Location = New System.Drawing.Point(182, 18)
        Me.cboXM.Name = "cboXM"
        Me.cboXM.Size = New System.Drawing.Size(144, 20)
        Me.cboXM.TabIndex = 74
        '
        'btnDown
        '
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDown.Location = New System.Drawing.Point(332, 17)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(71, 23)
        Me.btnDown.TabIndex = 75
        Me.btnDown.Text = "下载(&D)"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnSBCX
        '
        Me.btnSBCX.Image = CType(resources.GetObject("btnSBCX.Image"), System.Drawing.Image)
        Me.btnSBCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSBCX.Location = New System.Drawing.Point(145, 18)
        Me.btnSBCX.Name = "btnSBCX"
        Me.btnSBCX.Size = New System.Drawing.Size(78, 23)
        Me.btnSBCX.TabIndex = 18
        Me.btnSBCX.Text = "关联查询"
        Me.btnSBCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSBCX.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbWGL)
        Me.GroupBox1.Controls.Add(Me.rdbYGL)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 47)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'rdbWGL
        '
        Me.rdbWGL.AutoSize = True
        Me.rdbWGL.Checked = True
        Me.rdbWGL.Location = New System.Drawing.Point(6, 20)
        Me.rdbWGL.Name = "rdbWGL"
        Me.rdbWGL.Size = New System.Drawing.Size(59, 16)
        Me.rdbWGL.TabIndex = 17
        Me.rdbWGL.TabStop = True
        Me.rdbWGL.Text = "未关联"
        Me.rdbWGL.UseVisualStyleBackColor = True
        '
        'rdbYGL
        '
        Me.rdbYGL.AutoSize = True
        Me.rdbYGL.Location = New System.Drawing.Point(71, 20)
        Me.rdbYGL.Name = "rdbYGL"
        Me.rdbYGL.Size = New System.Drawing.Size(59, 16)
        Me.rdbYGL.TabIndex = 16
        Me.rdbYGL.TabStop = True
        Me.rdbYGL.Text = "已关联"
        Me.rdbYGL.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(397, 18)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(78, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 38)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(925, 444)
        Me.TabControl1.TabIndex = 6
        '
        'btnAll
        '
        Me.btnAll.Image = CType(resources.GetObject("btnAll.Image"), System.Drawing.Image)
        Me.btnAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAll.Location = New System.Drawing.Point(313, 18)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.Size = New System.Drawing.Size(78, 23)
        Me.btnAll.TabIndex = 82
        Me.btnAll.Text = "全部上传"
        Me.btnAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAll.UseVisualStyleBackColor = True
        '
        'FrmAH_YPPP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 482)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmAH_YPPP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "药品信息匹配"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.dgvZX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.grbCX.ResumeLayout(False)
        Me.grbCX.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rdbYP As System.Windows.Forms.RadioButton
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents dgvZX As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnGL As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtZXXM As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents prbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnDG As System.Windows.Forms.Button
    Friend WithEvents grbCX As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboXM As System.Windows.Forms.ComboBox
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnSBCX As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbWGL As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYGL As System.Windows.Forms.RadioButton
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents btnAll As System.Windows.Forms.Button
End Class

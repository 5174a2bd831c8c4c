<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGS_XMDZ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGS_XMDZ))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSBCX = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdbWGL = New System.Windows.Forms.RadioButton()
        Me.rdbYGL = New System.Windows.Forms.RadioButton()
        Me.btnCX = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.prbJD = New System.Windows.Forms.ProgressBar()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnGL = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtZXXM = New System.Windows.Forms.TextBox()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.dgvZX = New System.Windows.Forms.DataGridView()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.txtPY = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdbYP = New System.Windows.Forms.RadioButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgvZX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(955, 38)
        Me.Panel1.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(399, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 19)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "医院项目对照关联"
        '
        'btnSBCX
        '
        Me.btnSBCX.Location = New System.Drawing.Point(114, 10)
        Me.btnSBCX.Name = "btnSBCX"
        Me.btnSBCX.Size = New System.Drawing.Size(75, 23)
        Me.btnSBCX.TabIndex = 18
        Me.btnSBCX.Text = "关联查询"
        Me.btnSBCX.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnSBCX)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnCX)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(941, 70)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbWGL)
        Me.GroupBox1.Controls.Add(Me.rdbYGL)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(102, 57)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'rdbWGL
        '
        Me.rdbWGL.AutoSize = True
        Me.rdbWGL.Checked = True
        Me.rdbWGL.Location = New System.Drawing.Point(15, 36)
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
        Me.rdbYGL.Location = New System.Drawing.Point(15, 14)
        Me.rdbYGL.Name = "rdbYGL"
        Me.rdbYGL.Size = New System.Drawing.Size(59, 16)
        Me.rdbYGL.TabIndex = 16
        Me.rdbYGL.TabStop = True
        Me.rdbYGL.Text = "已关联"
        Me.rdbYGL.UseVisualStyleBackColor = True
        '
        'btnCX
        '
        Me.btnCX.Image = CType(resources.GetObject("btnCX.Image"), System.Drawing.Image)
        Me.btnCX.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCX.Location = New System.Drawing.Point(195, 10)
        Me.btnCX.Name = "btnCX"
        Me.btnCX.Size = New System.Drawing.Size(80, 23)
        Me.btnCX.TabIndex = 15
        Me.btnCX.Text = "关联撤消"
        Me.btnCX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCX.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(281, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'prbJD
        '
        Me.prbJD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prbJD.Location = New System.Drawing.Point(0, 0)
        Me.prbJD.Name = "prbJD"
        Me.prbJD.Size = New System.Drawing.Size(941, 24)
        Me.prbJD.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.prbJD)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 345)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(941, 24)
        Me.Panel3.TabIndex = 1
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
        Me.Panel5.Size = New System.Drawing.Size(468, 44)
        Me.Panel5.TabIndex = 0
        '
        'btnGL
        '
        Me.btnGL.Location = New System.Drawing.Point(238, 9)
        Me.btnGL.Name = "btnGL"
        Me.btnGL.Size = New System.Drawing.Size(75, 23)
        Me.btnGL.TabIndex = 3
        Me.btnGL.Text = "HIS关联"
        Me.btnGL.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "农合项目"
        '
        'txtZXXM
        '
        Me.txtZXXM.Location = New System.Drawing.Point(75, 10)
        Me.txtZXXM.Name = "txtZXXM"
        Me.txtZXXM.Size = New System.Drawing.Size(157, 21)
        Me.txtZXXM.TabIndex = 0
        '
        'rdbXM
        '
        Me.rdbXM.AutoSize = True
        Me.rdbXM.Location = New System.Drawing.Point(83, 12)
        Me.rdbXM.Name = "rdbXM"
        Me.rdbXM.Size = New System.Drawing.Size(71, 16)
        Me.rdbXM.TabIndex = 5
        Me.rdbXM.Text = "诊疗项目"
        Me.rdbXM.UseVisualStyleBackColor = True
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
        Me.dgvZX.Size = New System.Drawing.Size(468, 228)
        Me.dgvZX.TabIndex = 1
        '
        'btnFind
        '
        Me.btnFind.Image = CType(resources.GetObject("btnFind.Image"), System.Drawing.Image)
        Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFind.Location = New System.Drawing.Point(313, 9)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.TabIndex = 1
        Me.btnFind.Text = "HIS查询"
        Me.btnFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFind.UseVisualStyleBackColor = True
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
        Me.dgvInfo.Size = New System.Drawing.Size(469, 228)
        Me.dgvInfo.TabIndex = 2
        '
        'txtPY
        '
        Me.txtPY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPY.Location = New System.Drawing.Point(207, 10)
        Me.txtPY.Name = "txtPY"
        Me.txtPY.Size = New System.Drawing.Size(100, 21)
        Me.txtPY.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(160, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "拼音码"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(947, 372)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "医院项目"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 73)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(941, 272)
        Me.SplitContainer1.SplitterDistance = 469
        Me.SplitContainer1.TabIndex = 4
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
        Me.Panel6.Size = New System.Drawing.Size(469, 44)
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
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.dgvZX)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(468, 272)
        Me.Panel4.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 38)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(955, 398)
        Me.TabControl1.TabIndex = 4
        '
        'FrmGS_XMDZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 436)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmGS_XMDZ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "医院项目关联"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.dgvZX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnSBCX As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbWGL As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYGL As System.Windows.Forms.RadioButton
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents prbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnGL As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtZXXM As System.Windows.Forms.TextBox
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents dgvZX As System.Windows.Forms.DataGridView
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rdbYP As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
End Class

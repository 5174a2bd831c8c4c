<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXMDZ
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmXMDZ))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.rdbZL_zx = New System.Windows.Forms.RadioButton()
        Me.rdbYP_zx = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnGL = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgvZX = New System.Windows.Forms.DataGridView()
        Me.txtZXXM = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.prbJD = New System.Windows.Forms.ProgressBar()
        Me.rdbWGL = New System.Windows.Forms.RadioButton()
        Me.btnSBCX = New System.Windows.Forms.Button()
        Me.rdbYGL = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnItem = New System.Windows.Forms.Button()
        Me.btnSW = New System.Windows.Forms.Button()
        Me.btnMed = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rdbXM = New System.Windows.Forms.RadioButton()
        Me.txtPY = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rdbYP = New System.Windows.Forms.RadioButton()
        Me.dgvInfo = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdbWC_zx = New System.Windows.Forms.RadioButton()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvZX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'rdbZL_zx
        '
        Me.rdbZL_zx.AutoSize = True
        Me.rdbZL_zx.Location = New System.Drawing.Point(109, 12)
        Me.rdbZL_zx.Name = "rdbZL_zx"
        Me.rdbZL_zx.Size = New System.Drawing.Size(47, 16)
        Me.rdbZL_zx.TabIndex = 5
        Me.rdbZL_zx.Text = "诊疗"
        Me.rdbZL_zx.UseVisualStyleBackColor = True
        '
        'rdbYP_zx
        '
        Me.rdbYP_zx.AutoSize = True
        Me.rdbYP_zx.Checked = True
        Me.rdbYP_zx.Location = New System.Drawing.Point(3, 12)
        Me.rdbYP_zx.Name = "rdbYP_zx"
        Me.rdbYP_zx.Size = New System.Drawing.Size(47, 16)
        Me.rdbYP_zx.TabIndex = 4
        Me.rdbYP_zx.TabStop = True
        Me.rdbYP_zx.Text = "药品"
        Me.rdbYP_zx.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(903, 38)
        Me.Panel1.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(339, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 19)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "医院与农合项目关联"
        '
        'btnGL
        '
        Me.btnGL.Location = New System.Drawing.Point(384, 8)
        Me.btnGL.Name = "btnGL"
        Me.btnGL.Size = New System.Drawing.Size(75, 23)
        Me.btnGL.TabIndex = 3
        Me.btnGL.Text = "HIS关联"
        Me.btnGL.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(163, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "中心项目"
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
        Me.dgvZX.Size = New System.Drawing.Size(465, 366)
        Me.dgvZX.TabIndex = 1
        '
        'txtZXXM
        '
        Me.txtZXXM.Location = New System.Drawing.Point(222, 10)
        Me.txtZXXM.Name = "txtZXXM"
        Me.txtZXXM.Size = New System.Drawing.Size(156, 21)
        Me.txtZXXM.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.prbJD)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 468)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(889, 24)
        Me.Panel3.TabIndex = 1
        '
        'prbJD
        '
        Me.prbJD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.prbJD.Location = New System.Drawing.Point(0, 0)
        Me.prbJD.Name = "prbJD"
        Me.prbJD.Size = New System.Drawing.Size(889, 24)
        Me.prbJD.TabIndex = 0
        '
        'rdbWGL
        '
        Me.rdbWGL.AutoSize = True
        Me.rdbWGL.Checked = True
        Me.rdbWGL.Location = New System.Drawing.Point(12, 20)
        Me.rdbWGL.Name = "rdbWGL"
        Me.rdbWGL.Size = New System.Drawing.Size(59, 16)
        Me.rdbWGL.TabIndex = 17
        Me.rdbWGL.TabStop = True
        Me.rdbWGL.Text = "未关联"
        Me.rdbWGL.UseVisualStyleBackColor = True
        '
        'btnSBCX
        '
        Me.btnSBCX.Location = New System.Drawing.Point(162, 20)
        Me.btnSBCX.Name = "btnSBCX"
        Me.btnSBCX.Size = New System.Drawing.Size(75, 23)
        Me.btnSBCX.TabIndex = 18
        Me.btnSBCX.Text = "关联查询"
        Me.btnSBCX.UseVisualStyleBackColor = True
        '
        'rdbYGL
        '
        Me.rdbYGL.AutoSize = True
        Me.rdbYGL.Location = New System.Drawing.Point(77, 20)
        Me.rdbYGL.Name = "rdbYGL"
        Me.rdbYGL.Size = New System.Drawing.Size(59, 16)
        Me.rdbYGL.TabIndex = 16
        Me.rdbYGL.TabStop = True
        Me.rdbYGL.Text = "已关联"
        Me.rdbYGL.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbWGL)
        Me.GroupBox1.Controls.Add(Me.rdbYGL)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(148, 47)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btnItem)
        Me.Panel2.Controls.Add(Me.btnSW)
        Me.Panel2.Controls.Add(Me.btnMed)
        Me.Panel2.Controls.Add(Me.btnSBCX)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(889, 55)
        Me.Panel2.TabIndex = 0
        '
        'btnItem
        '
        Me.btnItem.Location = New System.Drawing.Point(589, 23)
        Me.btnItem.Name = "btnItem"
        Me.btnItem.Size = New System.Drawing.Size(75, 23)
        Me.btnItem.TabIndex = 21
        Me.btnItem.Text = "更新诊疗表"
        Me.btnItem.UseVisualStyleBackColor = True
        '
        'btnSW
        '
        Me.btnSW.Location = New System.Drawing.Point(508, 23)
        Me.btnSW.Name = "btnSW"
        Me.btnSW.Size = New System.Drawing.Size(75, 23)
        Me.btnSW.TabIndex = 20
        Me.btnSW.Text = "更新卫材表"
        Me.btnSW.UseVisualStyleBackColor = True
        '
        'btnMed
        '
        Me.btnMed.Location = New System.Drawing.Point(427, 23)
        Me.btnMed.Name = "btnMed"
        Me.btnMed.Size = New System.Drawing.Size(75, 23)
        Me.btnMed.TabIndex = 19
        Me.btnMed.Text = "更新药品表"
        Me.btnMed.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(243, 20)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "关闭(&C)"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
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
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.rdbWC_zx)
        Me.Panel5.Controls.Add(Me.rdbZL_zx)
        Me.Panel5.Controls.Add(Me.rdbYP_zx)
        Me.Panel5.Controls.Add(Me.btnGL)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.txtZXXM)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(465, 44)
        Me.Panel5.TabIndex = 0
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
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.dgvZX)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(465, 410)
        Me.Panel4.TabIndex = 3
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
        Me.dgvInfo.Size = New System.Drawing.Size(420, 366)
        Me.dgvInfo.TabIndex = 2
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 38)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(903, 521)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(895, 495)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "医院项目"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 58)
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
        Me.SplitContainer1.Size = New System.Drawing.Size(889, 410)
        Me.SplitContainer1.SplitterDistance = 420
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
        Me.Panel6.Size = New System.Drawing.Size(420, 44)
        Me.Panel6.TabIndex = 6
        '
        'rdbWC_zx
        '
        Me.rdbWC_zx.AutoSize = True
        Me.rdbWC_zx.Location = New System.Drawing.Point(56, 12)
        Me.rdbWC_zx.Name = "rdbWC_zx"
        Me.rdbWC_zx.Size = New System.Drawing.Size(47, 16)
        Me.rdbWC_zx.TabIndex = 6
        Me.rdbWC_zx.Text = "卫材"
        Me.rdbWC_zx.UseVisualStyleBackColor = True
        '
        'FrmXMDZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 559)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmXMDZ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "农合项目关联"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvZX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rdbZL_zx As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYP_zx As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnGL As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvZX As System.Windows.Forms.DataGridView
    Friend WithEvents txtZXXM As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents prbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents rdbWGL As System.Windows.Forms.RadioButton
    Friend WithEvents btnSBCX As System.Windows.Forms.Button
    Friend WithEvents rdbYGL As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents rdbYP As System.Windows.Forms.RadioButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnMed As System.Windows.Forms.Button
    Friend WithEvents btnSW As System.Windows.Forms.Button
    Friend WithEvents btnItem As System.Windows.Forms.Button
    Friend WithEvents rdbWC_zx As System.Windows.Forms.RadioButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtJZH As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtYBDJ As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtYYMC As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtYYBH As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents dgvKK As System.Windows.Forms.DataGridView
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnClose_kk As System.Windows.Forms.Button
    Friend WithEvents dtpRQ_kk As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnFind_kk As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents btnKKMX As System.Windows.Forms.Button
    Friend WithEvents dgvWTG As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents btnClose_wtg As System.Windows.Forms.Button
    Friend WithEvents btnFind_wtg As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnPrintXQ As System.Windows.Forms.Button
    Friend WithEvents btnBFD As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cboQH As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboYLLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDC As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboCZY As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents ctmDel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These are Shared, so every open instance of this form reads and writes one copy. The values
    ''' also remain after a form instance is closed.
    ''' </summary>
    Public Shared strName As String
    Public Shared strID As String
    Public Shared strSK As String
    ''' <summary>
    ''' Field initializers run before the constructor body, so these objects exist before
    ''' InitializeComponent creates any control.
    ''' </summary>
    Dim db As New Database
    Dim dv As New DataView
    Dim dtTemp As New DataTable
    Dim dtTCQH As New DataTable
    ''' <summary>
    ''' dr is only declared here and stays Nothing until code assigns a row to it.
    ''' </summary>
    Dim dr As DataRow
    ''' <summary>
    ''' Base SELECT with Chinese display aliases. The trailing space after the table name lets a
    ''' clause be appended directly, so keep it. The region and care-category CASEs have no ELSE, so
    ''' an unlisted ssqh or yllb code shows as NULL. An unknown klx shows as an empty string
    ''' instead. Every money column goes through CONVERT(DECIMAL(18,4)), so a single value that
    ''' cannot be converted makes the whole query fail. 基本医保报销额 and 实际报销额 use the same sum, c10 +
    ''' c11 + c12; for example 100 + 20 + 30 gives 150.0000. If any of the three is NULL, that sum
    ''' is NULL. c15 feeds both 个人自费 and 自费金额, and 大额分段自理 is always the constant 0.
    ''' </summary>
    Dim strCol As String = "SELECT CASE [ssqh] WHEN '371301' THEN '市辖区' WHEN '371302' THEN '兰山区' WHEN '371311' THEN '罗庄区' WHEN '371312' THEN '河东区' WHEN '371321' THEN '沂南县' WHEN '371322' THEN '郯城县' WHEN '371323' THEN '沂水县' WHEN '371324' THEN '苍山县' WHEN '371325' THEN '费县' WHEN '371326' THEN '平邑县' WHEN '371327' THEN '莒南县' WHEN '371328' THEN '蒙阴县' WHEN '371329' THEN '临沭县' WHEN '371330' THEN '经济开发区' WHEN '371331' THEN '高新开发区' WHEN '371333' THEN '临港产业区' WHEN '371336' THEN '蒙山旅游区' END AS 县区编码,lb AS 参保类别,rylb AS 人员类别,rq AS 日期,lsh AS 流水号,xm AS 姓名,sfzh AS 身份证号,CASE yllb WHEN '11' THEN '普通门诊' WHEN '12' THEN '急诊抢救' WHEN '13' THEN '门诊慢性病' WHEN '14' THEN '药店购药' WHEN '16' THEN '转省内门诊大病' WHEN '17' THEN '转省外门诊大病' WHEN '18' THEN '特殊疾病门诊' WHEN '21' THEN '普通住院' WHEN '23' THEN '转省平台住院' WHEN '26' THEN '转省内住院' WHEN '27' THEN '转省外就医' WHEN '28' THEN '单病种住院' WHEN '29' THEN '无责任人意外伤害' WHEN '52' THEN '生育住院' WHEN '99' THEN '所有类别' END AS 医疗类别,jbmc AS 疾病诊断,zyts AS 住院天数,c2 AS 个人编号,c4 AS 单据号,CONVERT(DECIMAL(18,4),c8) AS 总医疗费用,CONVERT(DECIMAL(18,4),c24) AS 政策范围内费用,CONVERT(DECIMAL(18,4),c17) AS 个人自付,CONVERT(DECIMAL(18,4),c15) AS 个人自费,CONVERT(DECIMAL(18,4),c10) + CONVERT(DECIMAL(18,4),c11 ) + CONVERT(DECIMAL(18,4),c12 ) AS 基本医保报销额,CONVERT(DECIMAL(18,4),c26 ) AS 大病补偿额,CONVERT(DECIMAL(18,4),c10 ) + CONVERT(DECIMAL(18,4),c11 ) + CONVERT(DECIMAL(18,4),c12 ) AS 实际报销额,CONVERT(DECIMAL(18,4),c9 ) AS 个人帐户支出金额,CONVERT(DECIMAL(18,4),c14) AS 个人现金支付金额,CONVERT(DECIMAL(18,4),c12) AS 公务员补助支出金额,CONVERT(DECIMAL(18,4),c11) AS 救助金,CONVERT(DECIMAL(18,4),c18) AS 起付线,CONVERT(DECIMAL(18,4),c20) AS 分段自理,0 AS 大额分段自理,CONVERT(DECIMAL(18,4),c16) AS 自理金额,CONVERT(DECIMAL(18,4),c15) AS 自费金额,zt AS 状态,[ssqh] AS 行政区划代码,CASE klx WHEN 'O' THEN '旧卡' WHEN 'P' THEN '新卡' ELSE '' END AS 卡类型,czy AS 操作员,ID FROM [yb_ly_jsxx2016] "

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents control above is
    ''' Nothing, and any code touching them fails.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing a component throws, so the
        ' form itself is still released.
        Try
            ' components is Nothing when the designer created no container. disposing is False
            ' when called from finalization, where other managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

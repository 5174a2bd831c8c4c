<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAH_CYDJ
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects are
            ' left alone. The components container is Nothing when no components were ever added
            ' to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnZYDF As System.Windows.Forms.Button
    Friend WithEvents btnBCSS As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnQXDF As System.Windows.Forms.Button
    Friend WithEvents dgvMember As System.Windows.Forms.DataGridView
    Friend WithEvents btnBCLB As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCZZJ As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtGRZF As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtDBBX As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtMZJZ As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtJTYE As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtBCJE As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtTCFY As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtZFY As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents tsbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents btnZLFS As System.Windows.Forms.Button
    Friend WithEvents txtZLFS As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents dgvZLFS As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' These fields are initialised with New once per form instance. Handlers share and reuse the
    ''' same objects rather than getting fresh ones per call.
    ''' </summary>
    Dim db As New Database
    Dim dv As New DataView
    ''' <summary>
    ''' This row has no initial value and is Nothing until code assigns it.
    ''' </summary>
    Dim dr As DataRow
    Dim dtBCLB As New DataTable
    Dim dtMember As New DataTable
    Dim dtZLFS As New DataTable
    Dim strResult As String '返回值

    Dim strXM As String
    ''' <summary>
    ''' This array is Nothing until assigned, so indexing it or reading its Length before then
    ''' throws.
    ''' </summary>
    Dim strRow() As String
    Dim strBCBM, strBCMC, strYLZH As String '编码 名称 医疗证号
    ''' <summary>
    ''' This stays Nothing until an inpatient reimbursement call assigns it, so code that reads it
    ''' must check for Nothing first.
    ''' </summary>
    Dim Result_ZYBC As Normerel.creareInpatientRedeemResult
    ''' <summary>
    ''' This client is created when the form is constructed, so every handler on this form shares
    ''' the one instance.
    ''' </summary>
    Dim Nh As New Normerel.InpatientRedeemWebServiceImpPortClient

    ''' <summary>
    ''' The WithEvents controls declared above stay Nothing until InitializeComponent assigns them.
    ''' Any code added to this constructor must therefore come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

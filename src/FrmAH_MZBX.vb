Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAH_MZBX
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is skipped when disposing is False, because managed objects must not
            ' be touched on that path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its handle and child controls even if disposing
            ' the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtIdeName As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtFamilyAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboJZLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents cboLYZT As System.Windows.Forms.ComboBox
    Friend WithEvents btnHospInfo As System.Windows.Forms.Button
    Friend WithEvents txtCZZJ As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnZHYE As System.Windows.Forms.Button
    Friend WithEvents btnMZDF As System.Windows.Forms.Button
    Friend WithEvents btnQXDF As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboBCLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtJCJE As System.Windows.Forms.TextBox
    Friend WithEvents btnDJCX As System.Windows.Forms.Button
    Friend WithEvents btnDJXG As System.Windows.Forms.Button
    Friend WithEvents btnQXDJ As System.Windows.Forms.Button
    Friend WithEvents btnMZFL As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtClinicNo As System.Windows.Forms.TextBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents btnBCLB As System.Windows.Forms.Button
    Friend WithEvents dgvMember As System.Windows.Forms.DataGridView

    Dim db As New Database
    ''' <summary>
    ''' Field initializers run before InitializeComponent in New, so Database.sConn is read once,
    ''' when the form is constructed. It must be set by then, and later changes to it do not reach
    ''' this connection. The connection is only created here, not opened.
    ''' </summary>
    Dim SqlCon As New SqlConnection(Database.sConn)
    ''' <summary>
    ''' These views start with no table attached and yield no rows until a Table is set.
    ''' </summary>
    Dim dv As New DataView
    Dim dvGH As New DataView
    Dim dt As New DataTable
    Dim dtMX As New DataTable
    Dim dtTEMP As New DataTable
    Dim dtBCLB As New DataTable
    Dim dtMember As New DataTable
    Dim dvMX As New DataView
    Dim dv1 As New DataView
    Dim dt1 As New DataTable
    ''' <summary>
    ''' Holds Nothing until a settlement number is stored.
    ''' </summary>
    Dim strSettlementNo As String
    ''' <summary>
    ''' The parameterless client constructor takes its endpoint from the application config, so a
    ''' missing or ambiguous endpoint for this contract makes constructing the form throw. The
    ''' client lives as long as the form.
    ''' </summary>
    Dim Nh As New Normerel.InpatientRedeemWebServiceImpPortClient

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent has run, so nothing that uses
    ''' them may come before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class

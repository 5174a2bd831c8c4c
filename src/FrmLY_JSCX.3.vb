Imports LySiDll.Business
Imports Microsoft.Reporting.WinForms
Imports LySiDll.Common
Imports System.Data.SqlClient

Partial Public Class FrmLY_JSCX
    Inherits System.Windows.Forms.Form

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        Try
            Dim strSql As String
            Select Case cboLX.Text
                Case "全部"
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If
                        End If
                    End If
                Case "门诊"
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else

                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='mz' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    End If
                Case "住院"
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else

                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND lb='zy' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If
                        End If
                    End If
                Case Else
                    If cboQH.Text = "全部" Then
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"

                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND zt='0'"
                                End If
                            End If

                        End If
                    Else
                        If cboYLLB.Text = "全部" Then
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If

                        Else
                            If cboCZY.Text = "全部" Then
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            Else
                                If cboRYLB.Text = "全部" Then
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                Else
                                    strSql = strCol & " WHERE czy='" & cboCZY.Text & "' AND rylb='" & Microsoft.VisualBasic.Left(cboRYLB.Text, 2) & "' AND rq BETWEEN '" & dtpBegin.Value.ToString & "' AND '" & dtpEnd.Value.ToString & "' AND c50='" & Microsoft.VisualBasic.Left(cboYLLB.Text, 2) & "' AND c58='" & Microsoft.VisualBasic.Left(cboQH.Text, 6) & "' AND zt='0'"
                                End If
                            End If
                        End If
                    End If

            End Select

            dv = db.RunSelectSQL(strSql)


            Dim dr As DataRow = dv.Table.NewRow
            dr("参保类别") = "门诊份数:" & dv.Table.Compute("COUNT(参保类别)", "参保类别='mz' AND 状态='0'") & "住院份数:" & dv.Table.Compute("COUNT(参保类别)", "参保类别='zy' AND 状态='0'")
            dr("姓名") = "合计："

            Dim zylfy As Double

            Dim zcfwnfy As Double

            Dim grzf As Double

            Dim bzygy As Double

            Dim zgfe As Double
            Dim grzfk As Double

            For i As Integer = 0 To dv.Table.Rows.Count - 1

                If dv.Table.Rows(i)("状态").ToString = "0" Then

                    zylfy += dv.Table.Rows(i)("总医疗费用")

                    zcfwnfy += dv.Table.Rows(i)("政策范围内费用")
                    grzf += dv.Table.Rows(i)("个人自付")
                    grzfk += dv.Table.Rows(i)("个人自费")
                    bzygy += dv.Table.Rows(i)("基本医保报销额")
                    zgfe += dv.Table.Rows(i)("实际报销额")

                End If

            Next
            dr("总医疗费用") = zylfy
            dr("政策范围内费用") = zcfwnfy
            dr("个人自付") = grzf
            dr("个人自费") = grzfk
            dr("基本医保报销额") = bzygy
            dr("实际报销额") = zgfe

            dv.Table.Rows.Add(dr)

            dgvInfo.DataSource = dv

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub
End Class

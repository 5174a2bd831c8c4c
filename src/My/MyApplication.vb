Namespace My
    ''' <summary>
    ''' The start: copies the session values from the settings into Database's shared fields and
    ''' opens the form named by the first argument. Two further arguments hand over an inpatient
    ''' number and admission count, one further argument an outpatient serial number.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Start(Me.CommandLineArgs)
        End Sub

        Friend Shared Function Start(ByVal args As IList(Of String)) As Form
            ' Under Mono a centre's reply can wait forever for the forms' synchronization context, so
            ' the calls made on the screen thread run without one.
            Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
            Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
            Database.sConn = My.Settings.sConn
            Database.strUser = My.Settings.strUser
            Database.strUserID = My.Settings.strUserID
            Database.StrDW = My.Settings.StrDW
            Database.strYYBM = My.Settings.strYYBM
            Database.strYYDJ = My.Settings.strYYDJ
            Database.strUSER_CODE = My.Settings.strUSER_CODE
            Database.strUSER_PASS = My.Settings.strUSER_PASS
            Database.strCenterNo = My.Settings.strCenterNo
            Database.strUID = My.Settings.strUID
            Database.strDialog = My.Settings.strDialog
            Database.strDec = My.Settings.strDec
            If args.Count = 3 Then
                Database.strZYH = args(1)
                Database.strRYCS = args(2)
            ElseIf args.Count = 2 Then
                Database.strLSH = args(1)
            End If
            Return CType(Activator.CreateInstance(Type.GetType("NhInterface." & If(args.Count > 0, args(0), "FrmTest"), True)), Form)
        End Function
    End Class
End Namespace

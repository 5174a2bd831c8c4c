''' <summary>
''' The third scheme's globals: one client of the NhService centre for every form, the reply of the
''' last call, the hospital check flag and the time that ModifyRYTime / ModifyCYTime send.
''' </summary>
Module ModuleNh
    Public jk As New NhService.ServiceSoapClient
    Public Result As NhService.FalseOrTrue
    Public timeIn As New NhService.Time
    Public blnCSH As Boolean = False

    Public Sub GetTime(ByVal dtTime As Date)
        timeIn = New NhService.Time
        timeIn.year = dtTime.Year
        timeIn.month = dtTime.Month
        timeIn.day = dtTime.Day
        timeIn.hour = dtTime.Hour
        timeIn.minute = dtTime.Minute
        timeIn.second = dtTime.Second
    End Sub
End Module

' Stand-in for the DCS data-pull host's dcs_Stdio module: the status log.
Public Module dcs_Stdio
    Public Sub AddStatusLog(ByVal text As String, ByVal logFile As String, ByVal level As Integer)
        File.AppendAllText(logFile, text & Environment.NewLine)
    End Sub
End Module

Public Class BatchTests
    ''' <summary>
    ''' Unlike Head, there are no DataSetName, LSL or USL lines, and a BATCH column stands where
    ''' Head has SHIFT.
    ''' </summary>
    Private Const BatchFile As String = "DCSDB2 v 1.0
COL_ID,,,,1,2,3
XPOS,,,,10.5,20.0,30.0
NOMS,,,,10.0,20.0,5.0
JSN,DATE,TIME,BATCH,HOLE1[X],HOLE_2_Y,DIAM
J001,15/12/2026,08:00:00,LOT-A,10.1,20.2,5.1
"
    Private ReadOnly folder As String = NewFolder()

    <Fact>
    Public Sub BatchNameIsResolvedThroughTheService()
        Dim host As InProgram = StartProgram(ServiceUrl)
        Using StartService(folder)
            ' ActualLoad joins Status and ReportSentMessage with a space, so "1 " is status 1 with
            ' an empty message.
            Assert.Equal("1 ", host.ActualLoad(folder, BatchFile, ""))
        End Using

        Assert.Equal(3, TableRows(folder, "Actual").Length)
        Assert.All(TableRows(folder, "Actual"), Sub(row) Assert.EndsWith(",;BATCHID:12", row))
    End Sub

    <Theory>
    <InlineData(True, "LOT-Z", "", "-9 ")>
    <InlineData(False, "LOT-A", "", "-9 ")>
    <InlineData(False, "LOT-A", "D:\out;BATCHID:5", "1 ")>
    Public Sub UnresolvedBatchFailsTheFileUnlessThePathCarriesOne(ByVal serviceUp As Boolean, ByVal batchName As String, ByVal path As String, ByVal status As String)
        Dim host As InProgram = StartProgram(ServiceUrl)
        Dim result As String
        ' VB's Using accepts Nothing and then disposes nothing, so with serviceUp False no server
        ' answers on ServiceUrl.
        Using If(serviceUp, StartService(folder), Nothing)
            result = host.ActualLoad(folder, BatchFile.Replace("LOT-A", batchName), path)
        End Using

        Assert.StartsWith(status, result)
        If status = "-9 " Then
            Assert.EndsWith("error: BatchID not defined for tmpBATCHNAME: " & batchName, result)
        Else
            Assert.All(TableRows(folder, "Actual"), Sub(row) Assert.EndsWith(",;D:\out;BATCHID:5", row))
        End If
    End Sub
End Class

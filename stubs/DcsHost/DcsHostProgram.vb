' Stand-in for the DCS data-pull host's start: it loads a translator plug-in, sets its inputs as
' the host does, calls Translate on one data file and prints the sample records.
'   DcsHost.exe <plug-in dll> <data file> [--nominal] [--dataset n] [--path p] [--rule n]
'               [--table measurements.csv] [--log dcshost.log]
Public Module DcsHostProgram
    Public Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.WriteLine("usage: DcsHost.exe <plug-in dll> <data file> [--nominal] [--dataset n] [--path p] [--rule n] [--table file] [--log file]")
            Return 2
        End If
        Dim isNominal As Boolean = False, dataSetId As Long = 0, path As String = "", ruleId As Integer = 0
        Dim table As String = "measurements.csv", logFile As String = "dcshost.log"
        For i As Integer = 2 To args.Length - 1
            Select Case args(i)
                Case "--nominal" : isNominal = True
                Case "--dataset" : i += 1 : dataSetId = CLng(args(i))
                Case "--path" : i += 1 : path = args(i)
                Case "--rule" : i += 1 : ruleId = CInt(args(i))
                Case "--table" : i += 1 : table = args(i)
                Case "--log" : i += 1 : logFile = args(i)
                Case Else : Throw New ArgumentException("unknown option " & args(i))
            End Select
        Next
        Dim samples() As Dcs_DataPullSession_ChildInfo = Nothing
        Dim result As Integer = RunTranslate(LoadPlugin(args(0)), args(1), isNominal, dataSetId, path, ruleId, table, logFile, samples)
        Console.WriteLine("Translate: " & result)
        For Each s As Dcs_DataPullSession_ChildInfo In If(samples, {})
            Console.WriteLine(String.Format(CultureInfo.InvariantCulture, "sample {0}: Status {1}, {2}, read {3}, loaded {4}, feature match {5}%, proximity {6}%, in spec {7}%, {8}",
                s.S_SequenceNumber, s.Status, s.FileFormatValidity, s.FeaturesRead, s.FeaturesLoaded, s.PercentFeatureMatch, s.PercentProximityMatch, s.PercentInSpecMatch, s.ReportSentMessage))
            For a As Integer = 0 To s.S_LIST_AUX_HEADERS.Count - 1
                Console.WriteLine("    " & s.S_LIST_AUX_HEADERS(a) & " = " & s.S_LIST_AUX_VALUES(a))
            Next
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Creates the class of the assembly that derives from dgBASE_TRANS_Plugin.
    ''' </summary>
    Public Function LoadPlugin(ByVal dllPath As String) As dgBASE_TRANS.dgBASE_TRANS_Plugin
        Dim pluginType As Type = Reflection.Assembly.LoadFrom(dllPath).GetTypes().First(Function(t) t.IsSubclassOf(GetType(dgBASE_TRANS.dgBASE_TRANS_Plugin)))
        Return CType(Activator.CreateInstance(pluginType), dgBASE_TRANS.dgBASE_TRANS_Plugin)
    End Function

    ''' <summary>
    ''' Sets the plug-in's inputs for one file, with the expected nominals of the data set from
    ''' the table, and calls Translate.
    ''' </summary>
    Public Function RunTranslate(ByVal plugin As dgBASE_TRANS.dgBASE_TRANS_Plugin, ByVal dataFile As String, ByVal isNominal As Boolean, ByVal dataSetId As Long, ByVal path As String, ByVal ruleId As Integer, ByVal table As String, ByVal logFile As String, ByRef samples() As Dcs_DataPullSession_ChildInfo) As Integer
        plugin.FileName = dataFile
        plugin.OriginalFileName = dataFile
        plugin.LogFile = logFile
        plugin.ConnString = table
        plugin.defHeader = New PluginCommon.HeadRecType With {.IsNominal = If(isNominal, 1, 0), .defDATASET_ID = dataSetId, .defPath = path}
        plugin._ValidMeasArray = ExpectedNominals(table, dataSetId)
        plugin._Sessionid = 1
        plugin._ValidationRule_ID = ruleId
        Return plugin.Translate(samples)
    End Function

    ''' <summary>
    ''' The features of the last nominal sample stored for the data set, or {Nothing}.
    ''' </summary>
    Public Function ExpectedNominals(ByVal table As String, ByVal dataSetId As Long) As Dcs_DataPullSessionInfo.MEASTYPE()
        Dim nominals As New List(Of Dcs_DataPullSessionInfo.MEASTYPE)
        Dim lastSample As String = Nothing
        If File.Exists(table) Then
            For Each row As String In File.ReadLines(table)
                Dim f() As String = row.Split(New Char() {","c}, 11)
                If f(0) <> dataSetId.ToString() OrElse f(1) <> "Nominal" Then Continue For
                Dim sample As String = f(2) & "," & f(3)
                If sample <> lastSample Then nominals.Clear()
                lastSample = sample
                nominals.Add(New Dcs_DataPullSessionInfo.MEASTYPE With {.MeasName = f(4), .MeasDir = f(5),
                    .nom = Double.Parse(f(6), CultureInfo.InvariantCulture), .ldl = Double.Parse(f(7), CultureInfo.InvariantCulture), .udl = Double.Parse(f(8), CultureInfo.InvariantCulture)})
            Next
        End If
        Return If(nominals.Count = 0, New Dcs_DataPullSessionInfo.MEASTYPE() {Nothing}, nominals.ToArray())
    End Function
End Module

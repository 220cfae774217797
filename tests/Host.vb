''' <summary>
''' Runs brisaDex_Plugin as the DCS host stand-in's start program does, on files in a folder of
''' the test's own, and starts the Telvino service stand-in on this machine.
''' </summary>
Public Module Host
    Public Const ServiceUrl As String = "http://127.0.0.1:8733/Telvino/GDmwebservices.asmx"
    Public Const Head As String = "DCSDB2 v 1.0
DataSetName,Bracket
COL_ID,,,,1,2,3
XPOS,,,,10.5,20.0,30.0
NOMS,,,,10.0,20.0,5.0
LSL,,,,9.5,19.5,4.5
USL,,,,10.5,20.5,5.5
JSN,DATE,TIME,SHIFT,HOLE1[X],HOLE_2_Y,DIAM
"
    Public Const J001 As String = "J001,15/12/2026,08:00:00,A,10.1,20.2,5.1
"

    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "brisaDex-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Writes text (unless Nothing) to the data file in the folder and runs the plug-in on it.
    ''' </summary>
    Public Function Load(ByVal folder As String, ByVal text As String, ByVal isNominal As Boolean, ByRef samples() As Dcs_DataPullSession_ChildInfo,
                         Optional ByVal path As String = "", Optional ByVal ruleId As Integer = 0) As Integer
        Dim dataFile As String = IO.Path.Combine(folder, "part.csv")
        If text IsNot Nothing Then File.WriteAllText(dataFile, text)
        samples = Nothing
        Dim plugin As dgBASE_TRANS.dgBASE_TRANS_Plugin = DcsHostProgram.LoadPlugin(GetType(brisaDex.brisaDex_Plugin).Assembly.Location)
        Return DcsHostProgram.RunTranslate(plugin, dataFile, isNominal, 7, path, ruleId, Table(folder), IO.Path.Combine(folder, "host.log"), samples)
    End Function

    Public Function Table(ByVal folder As String) As String
        Return Path.Combine(folder, "measurements.csv")
    End Function

    Public Function TableRows(ByVal folder As String, ByVal loadType As String) As String()
        Return File.ReadAllLines(Table(folder)).Where(Function(row) row.StartsWith("7," & loadType & ",")).ToArray()
    End Function

    ''' <summary>
    ''' Code run inside a program of its own, whose config names the Telvino address that its
    ''' clients take.
    ''' </summary>
    Public Class InProgram
        Inherits MarshalByRefObject

        Public Function ClientState(ByVal explicitCredentials As Boolean, ByVal ParamArray urls() As String) As String
            Dim client As New TelvinoInterface()
            If explicitCredentials Then client.UseDefaultCredentials = True
            For Each url As String In urls
                client.Url = url
            Next
            Return client.Url & " " & client.UseDefaultCredentials
        End Function

        Public Function ActualLoad(ByVal folder As String, ByVal text As String, ByVal path As String) As String
            Dim samples() As Dcs_DataPullSession_ChildInfo = Nothing
            Load(folder, text, False, samples, path)
            Return samples(0).Status & " " & samples(0).ReportSentMessage
        End Function
    End Class

    ''' <summary>
    ''' Starts a copy of the host stand-in in an application domain of its own, with a config
    ''' naming url as the Telvino address (Nothing: no address), and returns code run inside it.
    ''' </summary>
    Public Function StartProgram(ByVal url As String) As InProgram
        Dim program As String = Path.Combine(NewFolder(), "DcsHost.exe")
        File.Copy(GetType(DcsHostProgram).Assembly.Location, program)
        Dim config As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DcsHost.exe.config"))
        File.WriteAllText(program & ".config", If(url Is Nothing, "<configuration/>", config.Replace("http://127.0.0.1:8731/Telvino/GDmwebservices.asmx", url)))
        Dim setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = program & ".config"}
        Dim domain As AppDomain = AppDomain.CreateDomain(program, Nothing, setup)
        domain.ExecuteAssembly(program)
        Return CType(domain.CreateInstanceAndUnwrap(GetType(InProgram).Assembly.FullName, GetType(InProgram).FullName), InProgram)
    End Function

    Public Function StartService(ByVal folder As String) As HttpListener
        Dim batches As String = Path.Combine(folder, "batches.csv")
        File.WriteAllText(batches, "BatchID,BatchName,DataSetID
12,LOT-A,7
")
        Return TelvinoService.Start(batches, 8733)
    End Function
End Module

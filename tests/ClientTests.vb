<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ClientTests
    Private ReadOnly folder As String = NewFolder()

    <Fact>
    Public Sub ClientTakesItsUrlFromTheProgramConfigElseTheDefault()
        ' StartProgram writes ServiceUrl into the program's config. With Nothing the config is
        ' empty, and the client is expected to fall back to its built-in address.
        Assert.Equal(ServiceUrl & " False", StartProgram(ServiceUrl).ClientState(False))
        Assert.Equal("http://telvino-server.example/Telvino/GDmwebservices.asmx False", StartProgram(Nothing).ClientState(False))
    End Sub

    <Fact>
    Public Sub DefaultCredentialsFollowALocalStartUntilTheyAreSetExplicitly()
        Dim local As InProgram = StartProgram("http://localhost:8080/Telvino/GDmwebservices.asmx")
        Assert.Equal("http://localhost:8080/Telvino/GDmwebservices.asmx True", local.ClientState(False))
        Assert.Equal("http://localhost:9090/t True", local.ClientState(False, "http://localhost:9090/t"))
        Assert.Equal("http://localhost:9090/t False", local.ClientState(False, "http://localhost/t", "http://localhost:9090/t"))
        ' Once UseDefaultCredentials has been set explicitly, a later Url is expected to leave it
        ' as set.
        Assert.Equal("http://server.example/t True", local.ClientState(True, "http://server.example/t"))
        Assert.Equal("http://server.example/t False", local.ClientState(False, "http://server.example/t"))

        Assert.Equal("http://server.example/t True", StartProgram(ServiceUrl).ClientState(True, "http://localhost:8080/t", "http://server.example/t"))
    End Sub

    <Fact>
    Public Sub GetBatchIDByNameReturnsTheServiceAnswer()
        Using StartService(folder)
            Assert.Equal(12, New TelvinoInterface() With {.Url = ServiceUrl}.GetBatchIDByName("LOT-A", -1))
        End Using
    End Sub

    <Fact>
    Public Sub ServiceFaultSurfacesAsSoapException()
        Using StartService(folder)
            Assert.Throws(Of SoapException)(Function() New TelvinoInterface() With {.Url = ServiceUrl}.GetJobIDByJobName("job", 1))
        End Using
    End Sub

    ''' <summary>
    ''' Subscribes before start runs so that an early completion is not missed, and fails the test
    ''' if none arrives within 20 seconds.
    ''' </summary>
    Private Shared Function Completion(ByVal client As TelvinoInterface, ByVal start As Action) As GetBatchIDByNameCompletedEventArgs
        Dim result As GetBatchIDByNameCompletedEventArgs = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        AddHandler client.GetBatchIDByNameCompleted, Sub(sender, e)
                                                         result = e
                                                         done.Set()
                                                     End Sub
        start()
        Assert.True(done.WaitOne(20000))
        Return result
    End Function

    <Fact>
    Public Sub AsyncCallRaisesCompletedWithResultAndUserState()
        Using StartService(folder)
            Dim client As New TelvinoInterface() With {.Url = ServiceUrl}
            Dim e As GetBatchIDByNameCompletedEventArgs = Completion(client, Sub() client.GetBatchIDByNameAsync("LOT-A", -1, "first"))

            Assert.Null(e.Error)
            Assert.False(e.Cancelled)
            Assert.Equal("first", e.UserState)
            Assert.Equal(12, e.Result)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAsyncCancelsThatCall()
        ' Port 0 takes a free loopback port. The listener never accepts or answers, so the call
        ' stays pending until CancelAsync cancels it by its user state.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Dim client As New TelvinoInterface() With {.Url = "http://127.0.0.1:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port & "/t"}

        Dim e As GetBatchIDByNameCompletedEventArgs = Completion(client, Sub()
                                                                             client.GetBatchIDByNameAsync("LOT-A", -1, "slow")
                                                                             client.CancelAsync("slow")
                                                                         End Sub)
        silent.Stop()

        Assert.True(e.Cancelled)
        Assert.Equal("slow", e.UserState)
    End Sub
End Class

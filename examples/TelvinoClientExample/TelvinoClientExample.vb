' Example of the Telvino client: GetBatchIDByName for each batch name given, first synchronously,
' then through GetBatchIDByNameAsync and the GetBatchIDByNameCompleted event. The client's
' address comes from this program's App.config.
'   TelvinoClientExample.exe <batch name> [<batch name> ...]
Module TelvinoClientExample
    Sub Main(ByVal args() As String)
        Dim client As New TelvinoInterface()
        Console.WriteLine("Telvino service: " & client.Url)
        For Each name As String In args
            Console.WriteLine(name & ": " & client.GetBatchIDByName(name, -1))
        Next

        Dim pending As New Threading.CountdownEvent(args.Length)
        AddHandler client.GetBatchIDByNameCompleted,
            Sub(sender, e)
                If e.Error Is Nothing AndAlso Not e.Cancelled Then
                    Console.WriteLine(e.UserState & ": " & e.Result)
                Else
                    Console.WriteLine(e.UserState & ": Error " & If(e.Error Is Nothing, "none", e.Error.Message) & ", Cancelled " & e.Cancelled)
                End If
                pending.Signal()
            End Sub
        For i As Integer = 0 To args.Length - 1
            ' Each call's userState must be unique while it runs.
            client.GetBatchIDByNameAsync(args(i), -1, "async #" & (i + 1) & " " & args(i))
        Next
        pending.Wait()
    End Sub
End Module

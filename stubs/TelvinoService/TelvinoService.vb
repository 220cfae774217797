' Stand-in for the Telvino web service: a SOAP 1.1 server on 127.0.0.1 that answers
' GetBatchIDByName from a batch table (CSV: BatchID,BatchName,DataSetID) read at start, and
' answers any other SOAPAction with a SOAP Fault (HTTP 500).
'   TelvinoService.exe <batch table> [port]
Public Module TelvinoService
    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Tempuri As XNamespace = "http://tempuri.org/"

    Public Sub Main(ByVal args() As String)
        If args.Length < 1 Then
            Console.WriteLine("usage: TelvinoService.exe <batch table> [port]")
            Return
        End If
        Dim port As Integer = If(args.Length > 1, CInt(args(1)), 8731)
        Start(args(0), port)
        Console.WriteLine("Telvino service stand-in on http://127.0.0.1:" & port & "/ (Ctrl+C stops it)")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Reads the batch table and serves it on 127.0.0.1:port until the listener is stopped.
    ''' </summary>
    Public Function Start(ByVal batchTable As String, ByVal port As Integer) As HttpListener
        Dim batches As List(Of String()) = File.ReadLines(batchTable).Skip(1).Where(Function(row) row.Trim() <> "").Select(Function(row) row.Split(","c)).ToList()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim server As New Threading.Thread(Sub() Serve(listener, batches)) With {.IsBackground = True}
        server.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As HttpListener, ByVal batches As List(Of String()))
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim status As Integer = 200
            Dim reply As XElement
            Dim action As String = ("" & context.Request.Headers("SOAPAction")).Trim(""""c)
            Try
                Dim request As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                If action <> "http://tempuri.org/GetBatchIDByName" Then Throw New NotSupportedException("Unknown SOAPAction: " & action)
                Dim batchName As String = CStr(request.Element(Tempuri + "batchName"))
                Dim dataSetId As Long = CLng(request.Element(Tempuri + "lDataSetID"))
                Dim batch As String() = batches.FirstOrDefault(Function(b) b(1) = batchName AndAlso (dataSetId = -1 OrElse CLng(b(2)) = dataSetId))
                reply = <GetBatchIDByNameResponse xmlns="http://tempuri.org/"><GetBatchIDByNameResult><%= If(batch Is Nothing, "-1", batch(0)) %></GetBatchIDByNameResult></GetBatchIDByNameResponse>
            Catch ex As Exception
                status = 500
                reply = <soap:Fault xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/"><faultcode>soap:Client</faultcode><faultstring><%= ex.Message %></faultstring><detail/></soap:Fault>
            End Try
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(<?xml version="1.0" encoding="utf-8"?><soap:Envelope xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/"><soap:Body><%= reply %></soap:Body></soap:Envelope>.ToString())
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        End While
    End Sub
End Module

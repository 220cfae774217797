' Wraps a set of SOAP document/literal operations on a remote service behind typed Visual Basic
' methods, each offered in a blocking form and an event-based asynchronous form. The blocking form
' passes the operation name and an argument array to the inherited Invoke. Invoke serializes the
' arguments into the request, posts it to the proxy's Url and returns the deserialized response
' parts; the first part is cast to the declared return type. The asynchronous pair starts the same
' request through InvokeAsync and caches one completion delegate per operation on the instance.
' The finished call goes through a private handler that raises the matching Completed event, so
' callers subscribe to that event before they start the call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first attribute argument is sent as the SOAPAction header. With Literal use and the
    ''' Wrapped style, UserName goes out as a child element inside a GetLicense element in the
    ''' request namespace. The parameter name is therefore part of the wire contract, and renaming
    ''' it changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLicense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLicense(ByVal UserName As String) As LicenseInformation
        ' Invoke finds this method by the name string to read its SOAP attribute, so the string
        ' must match the method name exactly. It blocks until the response arrives, and it throws
        ' on a SOAP fault or a transport failure instead of returning.
        Dim results() As Object = Me.Invoke("GetLicense", New Object() {UserName})
        ' Index 0 of the results array holds the return value; any ByRef parameters would follow
        ' it, and this operation has none.
        Return CType(results(0),LicenseInformation)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means this call's completion carries no state object that could
    ''' tell it apart from other GetLicense calls running on the same instance.
    ''' </summary>
    Public Overloads Sub GetLicenseAsync(ByVal UserName As String)
        Me.GetLicenseAsync(UserName, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels unchanged into the UserState of the completion event arguments, so a
    ''' caller can match each GetLicenseCompleted event to the call that started it.
    ''' </summary>
    Public Overloads Sub GetLicenseAsync(ByVal UserName As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and reused afterwards, so every
        ' later call shares the same callback into OnGetLicenseOperationCompleted.
        If (Me.GetLicenseOperationCompleted Is Nothing) Then
            Me.GetLicenseOperationCompleted = AddressOf Me.OnGetLicenseOperationCompleted
        End If
        ' InvokeAsync returns at once. The completion callback is posted through the
        ' synchronization context captured when the call started, so in a UI application the event
        ' is raised on the UI thread.
        Me.InvokeAsync("GetLicense", New Object() {UserName}, Me.GetLicenseOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs boxed as Object, the shape a SendOrPostCallback
    ''' delegate requires.
    ''' </summary>
    Private Sub OnGetLicenseOperationCompleted(ByVal arg As Object)
        ' GetLicenseCompletedEvent is the backing delegate that Visual Basic creates for the
        ' GetLicenseCompleted event. When no handler is attached, the result and any error are
        ' dropped without notice.
        If (Not (Me.GetLicenseCompletedEvent) Is Nothing) Then
            ' This callback is handed only to InvokeAsync, which supplies
            ' InvokeCompletedEventArgs, so the cast matches what arrives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results array, error, cancellation flag and user state are passed to the
            ' typed event arguments. A failed call still raises the event, with Error set, rather
            ' than throwing on this thread.
            RaiseEvent GetLicenseCompleted(Me, New GetLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped document/literal shape as GetLicense, but the string goes out as a Jobkey
    ''' element, so the two operations differ on the wire by element name as well as SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LicenseExpire", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LicenseExpire(ByVal Jobkey As String) As LicenseInformation
        ' The results array comes back from the same blocking Invoke path as GetLicense.
        Dim results() As Object = Me.Invoke("LicenseExpire", New Object() {Jobkey})
        ' If the response carries no return element, results(0) is Nothing and CType returns
        ' Nothing for this class type, so callers get Nothing rather than an exception.
        Return CType(results(0),LicenseInformation)
    End Function
    
    ''' <summary>
    ''' Convenience overload that starts the call with no state object.
    ''' </summary>
    Public Overloads Sub LicenseExpireAsync(ByVal Jobkey As String)
        Me.LicenseExpireAsync(Jobkey, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is handed back on LicenseExpireCompleted to correlate overlapping calls.
    ''' </summary>
    Public Overloads Sub LicenseExpireAsync(ByVal Jobkey As String, ByVal userState As Object)
        ' The callback delegate for this operation is built lazily once and kept in its own field,
        ' separate from the other operations' fields.
        If (Me.LicenseExpireOperationCompleted Is Nothing) Then
            Me.LicenseExpireOperationCompleted = AddressOf Me.OnLicenseExpireOperationCompleted
        End If
        ' Returns immediately; the outcome arrives only through LicenseExpireCompleted.
        Me.InvokeAsync("LicenseExpire", New Object() {Jobkey}, Me.LicenseExpireOperationCompleted, userState)
    End Sub
    
    Private Sub OnLicenseExpireOperationCompleted(ByVal arg As Object)
        ' With no subscriber on LicenseExpireCompleted, the completed call is discarded.
        If (Not (Me.LicenseExpireCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completed invocation so that handlers see the outcome, the error or the
            ' cancellation state of this operation.
            RaiseEvent LicenseExpireCompleted(Me, New LicenseExpireCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a Jobkey and returns LicenseInformation, the same signature as LicenseExpire; only the
    ''' SOAPAction and the wrapper element name tell the two requests apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LicenseHeartBeat", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LicenseHeartBeat(ByVal Jobkey As String) As LicenseInformation
        ' Blocks for the full round trip, so calling this from a UI thread freezes that thread
        ' until the service replies or the Timeout runs out.
        Dim results() As Object = Me.Invoke("LicenseHeartBeat", New Object() {Jobkey})
        Return CType(results(0),LicenseInformation)
    End Function
    
    ''' <summary>
    ''' Overload without state; the completion's UserState will be Nothing.
    ''' </summary>
    Public Overloads Sub LicenseHeartBeatAsync(ByVal Jobkey As String)
        Me.LicenseHeartBeatAsync(Jobkey, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the instance's single cached delegate for this operation across all concurrent
    ''' heartbeat calls.
    ''' </summary>
    Public Overloads Sub LicenseHeartBeatAsync(ByVal Jobkey As String, ByVal userState As Object)
        If (Me.LicenseHeartBeatOperationCompleted Is Nothing) Then
            Me.LicenseHeartBeatOperationCompleted = AddressOf Me.OnLicenseHeartBeatOperationCompleted
        End If
        ' Jobkey is wrapped in a one-element array because InvokeAsync matches arguments to
        ' parameters by position.
        Me.InvokeAsync("LicenseHeartBeat", New Object() {Jobkey}, Me.LicenseHeartBeatOperationCompleted, userState)
    End Sub
    
    Private Sub OnLicenseHeartBeatOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler is attached at the moment the call completes, not
        ' when it started.
        If (Not (Me.LicenseHeartBeatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the typed result from these arguments; the raw array is kept in the
            ' same order that Invoke uses.
            RaiseEvent LicenseHeartBeatCompleted(Me, New LicenseHeartBeatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the request body is an empty GetNoOfTokens wrapper element in the
    ''' request namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNoOfTokens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoOfTokens() As LicenseInformation
        ' New Object(-1) {} is a zero-length array, because Visual Basic array bounds give the
        ' last index and -1 means no elements; this matches the empty parameter list.
        Dim results() As Object = Me.Invoke("GetNoOfTokens", New Object(-1) {})
        Return CType(results(0),LicenseInformation)
    End Function
    
    ''' <summary>
    ''' Starts the parameterless call with no state object.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensAsync()
        Me.GetNoOfTokensAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is the only argument, since the operation itself takes none.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensAsync(ByVal userState As Object)
        If (Me.GetNoOfTokensOperationCompleted Is Nothing) Then
            Me.GetNoOfTokensOperationCompleted = AddressOf Me.OnGetNoOfTokensOperationCompleted
        End If
        ' Same zero-length argument array as the blocking form; passing Nothing instead of an
        ' empty array would not describe the missing parameters.
        Me.InvokeAsync("GetNoOfTokens", New Object(-1) {}, Me.GetNoOfTokensOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNoOfTokensOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before building the event arguments, so no allocation happens
        ' when nobody listens.
        If (Not (Me.GetNoOfTokensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments expose the LicenseInformation that the service returned for this
            ' call.
            RaiseEvent GetNoOfTokensCompleted(Me, New GetNoOfTokensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both Integer parameters are serialized as separate child elements named iGroupID and
    ''' iLevelID, in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNoOfTokensByGroupLevel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoOfTokensByGroupLevel(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Integer
        ' The argument array must follow the declared parameter order, because Invoke pairs values
        ' with parameters by position; swapping the two values would silently swap group and
        ' level.
        Dim results() As Object = Me.Invoke("GetNoOfTokensByGroupLevel", New Object() {iGroupID, iLevelID})
        ' CType unboxes the Integer result. Should results(0) be Nothing, Visual Basic converts it
        ' to 0, which cannot be told apart from a real count of zero.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as state, so completions carry no correlation object.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetNoOfTokensByGroupLevelAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Group and level are captured into the argument array when the call starts; changing the
    ''' caller's variables afterwards does not affect the request.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.GetNoOfTokensByGroupLevelOperationCompleted Is Nothing) Then
            Me.GetNoOfTokensByGroupLevelOperationCompleted = AddressOf Me.OnGetNoOfTokensByGroupLevelOperationCompleted
        End If
        ' Position in this array again fixes which value becomes iGroupID and which becomes
        ' iLevelID.
        Me.InvokeAsync("GetNoOfTokensByGroupLevel", New Object() {iGroupID, iLevelID}, Me.GetNoOfTokensByGroupLevelOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNoOfTokensByGroupLevelOperationCompleted(ByVal arg As Object)
        ' No subscriber means the integer result is lost.
        If (Not (Me.GetNoOfTokensByGroupLevelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Integer result stays boxed inside the results array until a handler reads it
            ' through the typed arguments.
            RaiseEvent GetNoOfTokensByGroupLevelCompleted(Me, New GetNoOfTokensByGroupLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same group and level pair as GetNoOfTokensByGroupLevel but a different SOAPAction, so the
    ''' two counts come from separate round trips.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNoOfTokensUsedByGroupLevel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoOfTokensUsedByGroupLevel(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Integer
        ' Argument order follows the declared parameters, as Invoke requires.
        Dim results() As Object = Me.Invoke("GetNoOfTokensUsedByGroupLevel", New Object() {iGroupID, iLevelID})
        ' As with the other Integer results, a Nothing result converts to 0.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Overload without state for the used-token count.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensUsedByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetNoOfTokensUsedByGroupLevelAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState lets a caller tell apart several pending used-token queries for different groups.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensUsedByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.GetNoOfTokensUsedByGroupLevelOperationCompleted Is Nothing) Then
            Me.GetNoOfTokensUsedByGroupLevelOperationCompleted = AddressOf Me.OnGetNoOfTokensUsedByGroupLevelOperationCompleted
        End If
        ' Starts the request and returns; GetNoOfTokensUsedByGroupLevelCompleted reports the
        ' outcome.
        Me.InvokeAsync("GetNoOfTokensUsedByGroupLevel", New Object() {iGroupID, iLevelID}, Me.GetNoOfTokensUsedByGroupLevelOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNoOfTokensUsedByGroupLevelOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.GetNoOfTokensUsedByGroupLevelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the count together with the error and cancellation state of
            ' this call.
            RaiseEvent GetNoOfTokensUsedByGroupLevelCompleted(Me, New GetNoOfTokensUsedByGroupLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Date read from the response and deserialized from an XML date-time value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLastUpdatedTokens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLastUpdatedTokens(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Date
        ' Group and level are sent in declaration order, as in the token count calls.
        Dim results() As Object = Me.Invoke("GetLastUpdatedTokens", New Object() {iGroupID, iLevelID})
        ' If results(0) is Nothing, CType yields the default Date value rather than throwing, so
        ' an absent timestamp looks like a real but very early date.
        Return CType(results(0),Date)
    End Function
    
    ''' <summary>
    ''' Starts the timestamp query with no state object.
    ''' </summary>
    Public Overloads Sub GetLastUpdatedTokensAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetLastUpdatedTokensAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The state object returns on GetLastUpdatedTokensCompleted, which is how overlapping queries
    ''' are matched.
    ''' </summary>
    Public Overloads Sub GetLastUpdatedTokensAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.GetLastUpdatedTokensOperationCompleted Is Nothing) Then
            Me.GetLastUpdatedTokensOperationCompleted = AddressOf Me.OnGetLastUpdatedTokensOperationCompleted
        End If
        ' Returns at once; the Date arrives only through the completion event.
        Me.InvokeAsync("GetLastUpdatedTokens", New Object() {iGroupID, iLevelID}, Me.GetLastUpdatedTokensOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLastUpdatedTokensOperationCompleted(ByVal arg As Object)
        ' Completion is silent without a subscriber.
        If (Not (Me.GetLastUpdatedTokensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The boxed Date stays in the results array until a handler reads it.
            RaiseEvent GetLastUpdatedTokensCompleted(Me, New GetLastUpdatedTokensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Templateid is a Long and is serialized as a 64-bit integer element, so values beyond the
    ''' Integer range travel intact.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateUpdateRecord(ByVal Templateid As Long) As TemplateInformation
        ' One Long argument in a one-element array.
        Dim results() As Object = Me.Invoke("GetTemplateUpdateRecord", New Object() {Templateid})
        ' A missing return element gives Nothing for this class type.
        Return CType(results(0),TemplateInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with no state object.
    ''' </summary>
    Public Overloads Sub GetTemplateUpdateRecordAsync(ByVal Templateid As Long)
        Me.GetTemplateUpdateRecordAsync(Templateid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the lazily cached delegate for template lookups.
    ''' </summary>
    Public Overloads Sub GetTemplateUpdateRecordAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.GetTemplateUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetTemplateUpdateRecordOperationCompleted = AddressOf Me.OnGetTemplateUpdateRecordOperationCompleted
        End If
        ' Sends the same request as the blocking form, without waiting for the reply.
        Me.InvokeAsync("GetTemplateUpdateRecord", New Object() {Templateid}, Me.GetTemplateUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTemplateUpdateRecordOperationCompleted(ByVal arg As Object)
        ' Drops the result if no one subscribed.
        If (Not (Me.GetTemplateUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the TemplateInformation result through these typed arguments.
            RaiseEvent GetTemplateUpdateRecordCompleted(Me, New GetTemplateUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The whole TemplateInformation object is serialized by XmlSerializer into the request, so
    ''' only its serializable public members reach the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTemplateUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplateUpdateRecord(ByVal objTemplateInformation As TemplateInformation) As TemplateInformation
        ' The returned object is a new instance built from the response; the argument passed in is
        ' not updated, so callers must use the return value to see what the server stored.
        Dim results() As Object = Me.Invoke("UpdateTemplateUpdateRecord", New Object() {objTemplateInformation})
        Return CType(results(0),TemplateInformation)
    End Function
    
    ''' <summary>
    ''' Starts the update with no state object.
    ''' </summary>
    Public Overloads Sub UpdateTemplateUpdateRecordAsync(ByVal objTemplateInformation As TemplateInformation)
        Me.UpdateTemplateUpdateRecordAsync(objTemplateInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' The object is serialized when the request is sent, so changing it before completion could
    ''' alter what goes out; callers leave it untouched until the event fires.
    ''' </summary>
    Public Overloads Sub UpdateTemplateUpdateRecordAsync(ByVal objTemplateInformation As TemplateInformation, ByVal userState As Object)
        If (Me.UpdateTemplateUpdateRecordOperationCompleted Is Nothing) Then
            Me.UpdateTemplateUpdateRecordOperationCompleted = AddressOf Me.OnUpdateTemplateUpdateRecordOperationCompleted
        End If
        ' Completion reports through UpdateTemplateUpdateRecordCompleted.
        Me.InvokeAsync("UpdateTemplateUpdateRecord", New Object() {objTemplateInformation}, Me.UpdateTemplateUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTemplateUpdateRecordOperationCompleted(ByVal arg As Object)
        ' An unobserved update still runs on the server, but its reply and any error are
        ' discarded.
        If (Not (Me.UpdateTemplateUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The server's copy of the template arrives in these arguments, as a separate instance
            ' from the one sent.
            RaiseEvent UpdateTemplateUpdateRecordCompleted(Me, New UpdateTemplateUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name UpdateDocumentReocrd appears in the SOAPAction, the Invoke string and the
    ''' method name, and all three must agree for the call to reach the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentReocrd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentReocrd(ByVal lDocumentID As Long, ByVal strShareLevel As String, ByVal strReportType As String) As TemplateInformation
        ' Three arguments in declaration order: the Long identifier, then the two strings.
        Dim results() As Object = Me.Invoke("UpdateDocumentReocrd", New Object() {lDocumentID, strShareLevel, strReportType})
        ' The reply is a TemplateInformation, the same type the template operations return.
        Return CType(results(0),TemplateInformation)
    End Function
    
    ''' <summary>
    ''' Overload without state.
    ''' </summary>
    Public Overloads Sub UpdateDocumentReocrdAsync(ByVal lDocumentID As Long, ByVal strShareLevel As String, ByVal strReportType As String)
        Me.UpdateDocumentReocrdAsync(lDocumentID, strShareLevel, strReportType, Nothing)
    End Sub
    
    ''' <summary>
    ''' State travels to UpdateDocumentReocrdCompleted for correlation.
    ''' </summary>
    Public Overloads Sub UpdateDocumentReocrdAsync(ByVal lDocumentID As Long, ByVal strShareLevel As String, ByVal strReportType As String, ByVal userState As Object)
        If (Me.UpdateDocumentReocrdOperationCompleted Is Nothing) Then
            Me.UpdateDocumentReocrdOperationCompleted = AddressOf Me.OnUpdateDocumentReocrdOperationCompleted
        End If
        ' Argument positions here must keep the same order as in the blocking call.
        Me.InvokeAsync("UpdateDocumentReocrd", New Object() {lDocumentID, strShareLevel, strReportType}, Me.UpdateDocumentReocrdOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDocumentReocrdOperationCompleted(ByVal arg As Object)
        ' No subscriber means the reply is lost.
        If (Not (Me.UpdateDocumentReocrdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps this call's results for the event handlers.
            RaiseEvent UpdateDocumentReocrdCompleted(Me, New UpdateDocumentReocrdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Partid is sent as a 64-bit integer element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartUpdateRecord(ByVal Partid As Long) As PartInformation
        ' Blocking lookup of a single part by its identifier.
        Dim results() As Object = Me.Invoke("GetPartUpdateRecord", New Object() {Partid})
        ' A missing return element comes back as Nothing.
        Return CType(results(0),PartInformation)
    End Function
    
    ''' <summary>
    ''' Starts the lookup with no state.
    ''' </summary>
    Public Overloads Sub GetPartUpdateRecordAsync(ByVal Partid As Long)
        Me.GetPartUpdateRecordAsync(Partid, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created on the first asynchronous call and then reused.
    ''' </summary>
    Public Overloads Sub GetPartUpdateRecordAsync(ByVal Partid As Long, ByVal userState As Object)
        If (Me.GetPartUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetPartUpdateRecordOperationCompleted = AddressOf Me.OnGetPartUpdateRecordOperationCompleted
        End If
        ' Returns before the reply arrives.
        Me.InvokeAsync("GetPartUpdateRecord", New Object() {Partid}, Me.GetPartUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartUpdateRecordOperationCompleted(ByVal arg As Object)
        ' Silent when nothing is subscribed.
        If (Not (Me.GetPartUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the PartInformation result from these arguments.
            RaiseEvent GetPartUpdateRecordCompleted(Me, New GetPartUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same Partid argument as GetPartUpdateRecord but returns an array of
    ''' PartInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartListByPartId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartListByPartId(ByVal Partid As Long) As PartInformation()
        ' One Long argument, matched to the parameter by position.
        Dim results() As Object = Me.Invoke("GetPartListByPartId", New Object() {Partid})
        ' The cast is to the array type PartInformation(), matching the declared return type.
        Return CType(results(0),PartInformation())
    End Function
    
    ''' <summary>
    ''' Starts the list request with no state.
    ''' </summary>
    Public Overloads Sub GetPartListByPartIdAsync(ByVal Partid As Long)
        Me.GetPartListByPartIdAsync(Partid, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState separates overlapping list requests for different parts.
    ''' </summary>
    Public Overloads Sub GetPartListByPartIdAsync(ByVal Partid As Long, ByVal userState As Object)
        If (Me.GetPartListByPartIdOperationCompleted Is Nothing) Then
            Me.GetPartListByPartIdOperationCompleted = AddressOf Me.OnGetPartListByPartIdOperationCompleted
        End If
        ' Sends the request and returns at once.
        Me.InvokeAsync("GetPartListByPartId", New Object() {Partid}, Me.GetPartListByPartIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartListByPartIdOperationCompleted(ByVal arg As Object)
        ' Drops the list if no handler is attached.
        If (Not (Me.GetPartListByPartIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result stays boxed in the results array until a handler reads it.
            RaiseEvent GetPartListByPartIdCompleted(Me, New GetPartListByPartIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serializes the whole PartInformation object into the request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdatePartRecord(ByVal objPartInfo As PartInformation) As PartInformation
        ' As with template updates, the reply is a new PartInformation built from the response,
        ' not the object passed in.
        Dim results() As Object = Me.Invoke("UpdatePartRecord", New Object() {objPartInfo})
        ' Use the returned object to see values the server assigned.
        Return CType(results(0),PartInformation)
    End Function
    
    ''' <summary>
    ''' Starts the part update with no state.
    ''' </summary>
    Public Overloads Sub UpdatePartRecordAsync(ByVal objPartInfo As PartInformation)
        Me.UpdatePartRecordAsync(objPartInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The object is serialized when sent, so it stays unchanged until completion.
    ''' </summary>
    Public Overloads Sub UpdatePartRecordAsync(ByVal objPartInfo As PartInformation, ByVal userState As Object)
        If (Me.UpdatePartRecordOperationCompleted Is Nothing) Then
            Me.UpdatePartRecordOperationCompleted = AddressOf Me.OnUpdatePartRecordOperationCompleted
        End If
        ' UpdatePartRecordCompleted reports the outcome.
        Me.InvokeAsync("UpdatePartRecord", New Object() {objPartInfo}, Me.UpdatePartRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdatePartRecordOperationCompleted(ByVal arg As Object)
        ' An unobserved update still runs on the server, but its reply is discarded.
        If (Not (Me.UpdatePartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the server's copy of the part.
            RaiseEvent UpdatePartRecordCompleted(Me, New UpdatePartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Programid is sent as a 64-bit integer element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProgramUpdateRecord(ByVal Programid As Long) As ProgramInformation
        ' Blocking lookup of one program record.
        Dim results() As Object = Me.Invoke("GetProgramUpdateRecord", New Object() {Programid})
        ' Gives Nothing if the response has no return element.
        Return CType(results(0),ProgramInformation)
    End Function
    
    ''' <summary>
    ''' Starts the lookup with no state.
    ''' </summary>
    Public Overloads Sub GetProgramUpdateRecordAsync(ByVal Programid As Long)
        Me.GetProgramUpdateRecordAsync(Programid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the cached delegate for program lookups.
    ''' </summary>
    Public Overloads Sub GetProgramUpdateRecordAsync(ByVal Programid As Long, ByVal userState As Object)
        If (Me.GetProgramUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetProgramUpdateRecordOperationCompleted = AddressOf Me.OnGetProgramUpdateRecordOperationCompleted
        End If
        ' Returns before the service replies.
        Me.InvokeAsync("GetProgramUpdateRecord", New Object() {Programid}, Me.GetProgramUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProgramUpdateRecordOperationCompleted(ByVal arg As Object)
        ' Silent when no handler is attached.
        If (Not (Me.GetProgramUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the ProgramInformation result from these arguments.
            RaiseEvent GetProgramUpdateRecordCompleted(Me, New GetProgramUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole ProgramInformation object and returns the server's version of it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateProgramRecord(ByVal objProgramInfo As ProgramInformation) As ProgramInformation
        ' The argument is not updated in place; only the returned instance reflects the server's
        ' changes.
        Dim results() As Object = Me.Invoke("UpdateProgramRecord", New Object() {objProgramInfo})
        ' A missing return element yields Nothing.
        Return CType(results(0),ProgramInformation)
    End Function
    
    ''' <summary>
    ''' Starts the program update with no state object.
    ''' </summary>
    Public Overloads Sub UpdateProgramRecordAsync(ByVal objProgramInfo As ProgramInformation)
        Me.UpdateProgramRecordAsync(objProgramInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is returned on UpdateProgramRecordCompleted for correlation.
    ''' </summary>
    Public Overloads Sub UpdateProgramRecordAsync(ByVal objProgramInfo As ProgramInformation, ByVal userState As Object)
        ' The completion delegate for this operation is bound lazily, the same way as for every
        ' other operation here.
        If (Me.UpdateProgramRecordOperationCompleted Is Nothing) Then
            Me.UpdateProgramRecordOperationCompleted = AddressOf Me.OnUpdateProgramRecordOperationCompleted
        End If
        ' Returns immediately; the serialized request carries the object as it stands when it is
        ' sent.
        Me.InvokeAsync("UpdateProgramRecord", New Object() {objProgramInfo}, Me.UpdateProgramRecordOperationCompleted, userState)
    End Sub
    
End Class

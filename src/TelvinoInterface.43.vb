' Acts as a client-side proxy for a SOAP web service. Each remote operation gets a blocking
' function, two overloads that start an asynchronous call, and a private completion handler. The
' blocking function passes its arguments, in declaration order, to the inherited Invoke. Invoke
' sends them as a wrapped literal SOAP request and returns the response values, with the
' operation's return value at index 0. The asynchronous path calls InvokeAsync with the same
' operation name and a cached callback, which converts the untyped completion data into typed
' event args and raises the matching Completed event. Attach a Completed handler before starting
' an asynchronous call, or its result is dropped.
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
    ''' Callback that InvokeAsync runs when a GetTelvinoFileName call finishes. The framework hands
    ''' it the completion data typed as Object, so it must cast before use. Every handler in this
    ''' class has the same four-step shape, so a change here usually belongs in each of them.
    ''' </summary>
    Private Overloads Sub OnGetTelvinoFileNameOperationCompleted(ByVal arg As Object)
        ' GetTelvinoFileNameCompletedEvent is the hidden backing field Visual Basic creates for
        ' the GetTelvinoFileNameCompleted event. It is Nothing while no handler is attached, and
        ' then the result is discarded instead of building event args nobody reads.
        If (Not (Me.GetTelvinoFileNameCompletedEvent) Is Nothing) Then
            ' The framework passes an InvokeCompletedEventArgs to this callback. Any other object
            ' would make CType throw InvalidCastException on the callback thread.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a failed call
            ' still raises the event, with Error set, and the handler must check it. UserState
            ' lets one handler tell apart several calls that report through this event.
            RaiseEvent GetTelvinoFileNameCompleted(Me, New GetTelvinoFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the SOAP action, the request and response namespaces, literal use and wrapped style for
    ''' GetTemplateRecord. The request body is one element named after the operation, with one child
    ''' element per parameter and no SOAP-encoding type annotations. Invoke reads this attribute
    ''' from the method whose name it is given, so the attribute and the name string below must stay
    ''' in step with the server's contract.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateRecord(ByVal uID As Long) As TemplateInformation()
        ' Blocks until the response arrives. The string must equal this function's own name,
        ' because Invoke finds the attribute and parameter metadata by that name. The array must
        ' hold the arguments in signature order. A SOAP fault from the server surfaces here as a
        ' thrown exception, not as a return value.
        Dim results() As Object = Me.Invoke("GetTemplateRecord", New Object() {uID})
        ' results(0) is the operation's return value; with no out parameters it is the only entry.
        ' For uID 42, the server's template records are deserialized and cast straight to an
        ' array. If the deserialized value is Nothing, CType passes Nothing through, so callers
        ' cannot assume they get an array.
        Return CType(results(0),TemplateInformation())
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state. The result arrives only through the
    ''' GetTemplateRecordCompleted event, never as a return value.
    ''' </summary>
    Public Overloads Sub GetTemplateRecordAsync(ByVal uID As Long)
        Me.GetTemplateRecordAsync(uID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking. userState is carried untouched to the completed event, so
    ''' a caller making several overlapping lookups can pass a distinct object per call and match
    ''' each result to its request.
    ''' </summary>
    Public Overloads Sub GetTemplateRecordAsync(ByVal uID As Long, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and kept in this field,
        ' so later calls reuse one delegate instead of allocating a new one each time.
        If (Me.GetTemplateRecordOperationCompleted Is Nothing) Then
            Me.GetTemplateRecordOperationCompleted = AddressOf Me.OnGetTemplateRecordOperationCompleted
        End If
        ' Passes the synchronous method's name, so the asynchronous request is built from the same
        ' attribute and parameter list as GetTemplateRecord. Renaming that function without
        ' updating this string breaks both paths.
        Me.InvokeAsync("GetTemplateRecord", New Object() {uID}, Me.GetTemplateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Nothing happens unless a GetTemplateRecordCompleted handler is attached. The typed args wrap
    ''' the framework's Results array without unpacking it here.
    ''' </summary>
    Private Overloads Sub OnGetTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTemplateRecordCompleted(Me, New GetTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The seven parameters become seven child elements of the request element, named after the
    ''' Visual Basic parameter names. Renaming a parameter therefore changes the XML the server
    ''' receives, even though the call site still compiles.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateSharedRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateSharedRecord(ByVal strSharedLevel As String, ByVal dsID As Long, ByVal pID As Long, ByVal dID As Long, ByVal ipID As Long, ByVal uID As Long, ByVal iTempFlag As Integer) As TemplateInformation()
        ' The array is matched to the declared parameters by position, not by name: strSharedLevel
        ' sits at index 0 and iTempFlag at index 6. Swapping dsID and pID here would silently send
        ' each value under the other's element name, because both are Long.
        Dim results() As Object = Me.Invoke("GetTemplateSharedRecord", New Object() {strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag})
        Return CType(results(0),TemplateInformation())
    End Function
    
    ''' <summary>
    ''' Forwards all seven values with Nothing as user state. The completed handler then has no
    ''' per-call token to tell overlapping shared-record requests apart.
    ''' </summary>
    Public Overloads Sub GetTemplateSharedRecordAsync(ByVal strSharedLevel As String, ByVal dsID As Long, ByVal pID As Long, ByVal dID As Long, ByVal ipID As Long, ByVal uID As Long, ByVal iTempFlag As Integer)
        Me.GetTemplateSharedRecordAsync(strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag, Nothing)
    End Sub
    
    Public Overloads Sub GetTemplateSharedRecordAsync(ByVal strSharedLevel As String, ByVal dsID As Long, ByVal pID As Long, ByVal dID As Long, ByVal ipID As Long, ByVal uID As Long, ByVal iTempFlag As Integer, ByVal userState As Object)
        If (Me.GetTemplateSharedRecordOperationCompleted Is Nothing) Then
            Me.GetTemplateSharedRecordOperationCompleted = AddressOf Me.OnGetTemplateSharedRecordOperationCompleted
        End If
        ' Keep this argument array identical in order to the one in the blocking call, because
        ' both are matched against GetTemplateSharedRecord's signature.
        Me.InvokeAsync("GetTemplateSharedRecord", New Object() {strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag}, Me.GetTemplateSharedRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnGetTemplateSharedRecordOperationCompleted(ByVal arg As Object)
        ' The event field is read when the call completes, not when it starts. A handler attached
        ' after the call begins but before it finishes still receives the result.
        If (Not (Me.GetTemplateSharedRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTemplateSharedRecordCompleted(Me, New GetTemplateSharedRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The four numeric parameters are value types, so they are always sent, zero included; only
    ''' TempSearchField and TempSearch can be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchTemplateRecord(ByVal TempSearchField As String, ByVal TempSearch As String, ByVal uID As Long, ByVal iFilterBy As Integer, ByVal DataSetID As Long, ByVal daysToExpire As Integer) As TemplateInformation()
        ' uID and DataSetID go out as Long, iFilterBy and daysToExpire as Integer. Changing one of
        ' these types changes the XML schema type on the wire, so it must match the service
        ' contract.
        Dim results() As Object = Me.Invoke("GetSearchTemplateRecord", New Object() {TempSearchField, TempSearch, uID, iFilterBy, DataSetID, daysToExpire})
        ' The array is returned exactly as deserialized. Any filtering implied by iFilterBy or
        ' daysToExpire happens on the server, not in this proxy.
        Return CType(results(0),TemplateInformation())
    End Function
    
    Public Overloads Sub GetSearchTemplateRecordAsync(ByVal TempSearchField As String, ByVal TempSearch As String, ByVal uID As Long, ByVal iFilterBy As Integer, ByVal DataSetID As Long, ByVal daysToExpire As Integer)
        Me.GetSearchTemplateRecordAsync(TempSearchField, TempSearch, uID, iFilterBy, DataSetID, daysToExpire, Nothing)
    End Sub
    
    Public Overloads Sub GetSearchTemplateRecordAsync(ByVal TempSearchField As String, ByVal TempSearch As String, ByVal uID As Long, ByVal iFilterBy As Integer, ByVal DataSetID As Long, ByVal daysToExpire As Integer, ByVal userState As Object)
        If (Me.GetSearchTemplateRecordOperationCompleted Is Nothing) Then
            Me.GetSearchTemplateRecordOperationCompleted = AddressOf Me.OnGetSearchTemplateRecordOperationCompleted
        End If
        ' Sends the same six values in the same order as the blocking call. The result is
        ' delivered through GetSearchTemplateRecordCompleted, together with the userState passed
        ' here.
        Me.InvokeAsync("GetSearchTemplateRecord", New Object() {TempSearchField, TempSearch, uID, iFilterBy, DataSetID, daysToExpire}, Me.GetSearchTemplateRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnGetSearchTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSearchTemplateRecordCompleted(Me, New GetSearchTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a single record object rather than an array. The declared return type decides how
    ''' the response element is deserialized, so it must match what the server sends back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDataSetupRecord(ByVal Datasetupid As Long) As DataSetupInformation
        Dim results() As Object = Me.Invoke("DeleteDataSetupRecord", New Object() {Datasetupid})
        ' Cast to a single DataSetupInformation; a Nothing result passes through CType unchanged.
        Return CType(results(0),DataSetupInformation)
    End Function
    
    Public Overloads Sub DeleteDataSetupRecordAsync(ByVal Datasetupid As Long)
        Me.DeleteDataSetupRecordAsync(Datasetupid, Nothing)
    End Sub
    
    Public Overloads Sub DeleteDataSetupRecordAsync(ByVal Datasetupid As Long, ByVal userState As Object)
        If (Me.DeleteDataSetupRecordOperationCompleted Is Nothing) Then
            Me.DeleteDataSetupRecordOperationCompleted = AddressOf Me.OnDeleteDataSetupRecordOperationCompleted
        End If
        ' The id is boxed into a one-element array whose position matches Datasetupid in the
        ' DeleteDataSetupRecord signature.
        Me.InvokeAsync("DeleteDataSetupRecord", New Object() {Datasetupid}, Me.DeleteDataSetupRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnDeleteDataSetupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteDataSetupRecordCompleted(Me, New DeleteDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deletes go through the same Invoke path as reads. No retry happens in this proxy, and any
    ''' exception from Invoke reaches the caller unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteTemplateRecord(ByVal Templateid As Long) As TemplateInformation
        Dim results() As Object = Me.Invoke("DeleteTemplateRecord", New Object() {Templateid})
        ' The server's reply is cast to one TemplateInformation, unlike GetTemplateRecord, which
        ' returns an array of that type.
        Return CType(results(0),TemplateInformation)
    End Function
    
    Public Overloads Sub DeleteTemplateRecordAsync(ByVal Templateid As Long)
        Me.DeleteTemplateRecordAsync(Templateid, Nothing)
    End Sub
    
    Public Overloads Sub DeleteTemplateRecordAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.DeleteTemplateRecordOperationCompleted Is Nothing) Then
            Me.DeleteTemplateRecordOperationCompleted = AddressOf Me.OnDeleteTemplateRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteTemplateRecord", New Object() {Templateid}, Me.DeleteTemplateRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnDeleteTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteTemplateRecordCompleted(Me, New DeleteTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the server's answer as a plain String. The proxy does not interpret it, so its
    ''' meaning is defined by the service and by whatever reads it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTemplateVerifyByAutopublish", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteTemplateVerifyByAutopublish(ByVal Templateid As Long) As String
        Dim results() As Object = Me.Invoke("DeleteTemplateVerifyByAutopublish", New Object() {Templateid})
        ' CType of Nothing to String gives Nothing, so a missing value reaches the caller as
        ' Nothing rather than as an empty string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteTemplateVerifyByAutopublishAsync(ByVal Templateid As Long)
        Me.DeleteTemplateVerifyByAutopublishAsync(Templateid, Nothing)
    End Sub
    
    Public Overloads Sub DeleteTemplateVerifyByAutopublishAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.DeleteTemplateVerifyByAutopublishOperationCompleted Is Nothing) Then
            Me.DeleteTemplateVerifyByAutopublishOperationCompleted = AddressOf Me.OnDeleteTemplateVerifyByAutopublishOperationCompleted
        End If
        Me.InvokeAsync("DeleteTemplateVerifyByAutopublish", New Object() {Templateid}, Me.DeleteTemplateVerifyByAutopublishOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnDeleteTemplateVerifyByAutopublishOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteTemplateVerifyByAutopublishCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteTemplateVerifyByAutopublishCompleted(Me, New DeleteTemplateVerifyByAutopublishCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two inputs: the template id as Long and iActiveOrdelete as Integer, sent in that order
    ''' as separate child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyTemplateInAP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyTemplateInAP(ByVal Templateid As Long, ByVal iActiveOrdelete As Integer) As String
        Dim results() As Object = Me.Invoke("VerifyTemplateInAP", New Object() {Templateid, iActiveOrdelete})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub VerifyTemplateInAPAsync(ByVal Templateid As Long, ByVal iActiveOrdelete As Integer)
        Me.VerifyTemplateInAPAsync(Templateid, iActiveOrdelete, Nothing)
    End Sub
    
    Public Overloads Sub VerifyTemplateInAPAsync(ByVal Templateid As Long, ByVal iActiveOrdelete As Integer, ByVal userState As Object)
        If (Me.VerifyTemplateInAPOperationCompleted Is Nothing) Then
            Me.VerifyTemplateInAPOperationCompleted = AddressOf Me.OnVerifyTemplateInAPOperationCompleted
        End If
        ' Both values are boxed into the argument array. InvokeAsync returns at once, and the
        ' String result is available only through VerifyTemplateInAPCompleted.
        Me.InvokeAsync("VerifyTemplateInAP", New Object() {Templateid, iActiveOrdelete}, Me.VerifyTemplateInAPOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnVerifyTemplateInAPOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyTemplateInAPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyTemplateInAPCompleted(Me, New VerifyTemplateInAPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches one DataSetupInformation by id. UpdateDataSetupUpdateRecord sends and returns the
    ''' same type, so an object read here can be edited and passed back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupUpdateRecord(ByVal Datasetupid As Long) As DataSetupInformation
        Dim results() As Object = Me.Invoke("GetDataSetupUpdateRecord", New Object() {Datasetupid})
        Return CType(results(0),DataSetupInformation)
    End Function
    
    Public Overloads Sub GetDataSetupUpdateRecordAsync(ByVal Datasetupid As Long)
        Me.GetDataSetupUpdateRecordAsync(Datasetupid, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSetupUpdateRecordAsync(ByVal Datasetupid As Long, ByVal userState As Object)
        If (Me.GetDataSetupUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetupUpdateRecordOperationCompleted = AddressOf Me.OnGetDataSetupUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetupUpdateRecord", New Object() {Datasetupid}, Me.GetDataSetupUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnGetDataSetupUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetupUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupUpdateRecordCompleted(Me, New GetDataSetupUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The whole DataSetupInformation object is serialized as one child element, covering the
    ''' public fields and properties that XmlSerializer handles. The reply is deserialized into a
    ''' new object; the argument is not updated in place.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataSetupUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataSetupUpdateRecord(ByVal objDataSetupInformation As DataSetupInformation) As DataSetupInformation
        ' A Nothing argument is still placed in the array. How the server treats the resulting
        ' empty record element is decided on the server.
        Dim results() As Object = Me.Invoke("UpdateDataSetupUpdateRecord", New Object() {objDataSetupInformation})
        Return CType(results(0),DataSetupInformation)
    End Function
    
    Public Overloads Sub UpdateDataSetupUpdateRecordAsync(ByVal objDataSetupInformation As DataSetupInformation)
        Me.UpdateDataSetupUpdateRecordAsync(objDataSetupInformation, Nothing)
    End Sub
    
    Public Overloads Sub UpdateDataSetupUpdateRecordAsync(ByVal objDataSetupInformation As DataSetupInformation, ByVal userState As Object)
        If (Me.UpdateDataSetupUpdateRecordOperationCompleted Is Nothing) Then
            Me.UpdateDataSetupUpdateRecordOperationCompleted = AddressOf Me.OnUpdateDataSetupUpdateRecordOperationCompleted
        End If
        ' The server's returned copy comes back only through UpdateDataSetupUpdateRecordCompleted,
        ' never through the object passed in.
        Me.InvokeAsync("UpdateDataSetupUpdateRecord", New Object() {objDataSetupInformation}, Me.UpdateDataSetupUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnUpdateDataSetupUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDataSetupUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDataSetupUpdateRecordCompleted(Me, New UpdateDataSetupUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a contact object and receives one back as a separately deserialized instance. Any
    ''' values the server fills in appear only on the return value, not on objContactInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertContactRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertContactRecord(ByVal objContactInformation As ContactInformation) As ContactInformation
        Dim results() As Object = Me.Invoke("InsertContactRecord", New Object() {objContactInformation})
        Return CType(results(0),ContactInformation)
    End Function
    
    Public Overloads Sub InsertContactRecordAsync(ByVal objContactInformation As ContactInformation)
        Me.InsertContactRecordAsync(objContactInformation, Nothing)
    End Sub
    
    Public Overloads Sub InsertContactRecordAsync(ByVal objContactInformation As ContactInformation, ByVal userState As Object)
        If (Me.InsertContactRecordOperationCompleted Is Nothing) Then
            Me.InsertContactRecordOperationCompleted = AddressOf Me.OnInsertContactRecordOperationCompleted
        End If
        ' Uses the same argument layout as InsertContactRecord, so both calls follow that
        ' function's attribute and parameter metadata.
        Me.InvokeAsync("InsertContactRecord", New Object() {objContactInformation}, Me.InsertContactRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnInsertContactRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertContactRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertContactRecordCompleted(Me, New InsertContactRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strFileLocation is sent only as text; this proxy uploads no file content. The path must
    ''' therefore make sense to the server that reads it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportContacts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ImportContacts(ByVal strFileLocation As String, ByVal Userid As Long) As String
        ' Userid is a Long, while GetContactRecord's groupId is an Integer. Each operation's
        ' parameter types must match its own server definition.
        Dim results() As Object = Me.Invoke("ImportContacts", New Object() {strFileLocation, Userid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ImportContactsAsync(ByVal strFileLocation As String, ByVal Userid As Long)
        Me.ImportContactsAsync(strFileLocation, Userid, Nothing)
    End Sub
    
    Public Overloads Sub ImportContactsAsync(ByVal strFileLocation As String, ByVal Userid As Long, ByVal userState As Object)
        If (Me.ImportContactsOperationCompleted Is Nothing) Then
            Me.ImportContactsOperationCompleted = AddressOf Me.OnImportContactsOperationCompleted
        End If
        ' The import runs on the server while InvokeAsync keeps the caller's thread free. The
        ' String reply arrives through ImportContactsCompleted.
        Me.InvokeAsync("ImportContacts", New Object() {strFileLocation, Userid}, Me.ImportContactsOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnImportContactsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ImportContactsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ImportContactsCompleted(Me, New ImportContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three inputs in order: groupId, iColumn and strSearch. With wrapped style they become
    ''' child elements with exactly those names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactRecord(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String) As ContactInformation()
        Dim results() As Object = Me.Invoke("GetContactRecord", New Object() {groupId, iColumn, strSearch})
        ' Returns the deserialized contact array as is; callers should handle Nothing, which CType
        ' passes through.
        Return CType(results(0),ContactInformation())
    End Function
    
    Public Overloads Sub GetContactRecordAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String)
        Me.GetContactRecordAsync(groupId, iColumn, strSearch, Nothing)
    End Sub
    
    Public Overloads Sub GetContactRecordAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        If (Me.GetContactRecordOperationCompleted Is Nothing) Then
            Me.GetContactRecordOperationCompleted = AddressOf Me.OnGetContactRecordOperationCompleted
        End If
        ' Keep the array order the same as in the blocking GetContactRecord call, because both are
        ' matched to its parameter positions.
        Me.InvokeAsync("GetContactRecord", New Object() {groupId, iColumn, strSearch}, Me.GetContactRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnGetContactRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactRecordCompleted(Me, New GetContactRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteContactRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteContactRecord(ByVal Contactid As Long) As ContactInformation
        Dim results() As Object = Me.Invoke("DeleteContactRecord", New Object() {Contactid})
        ' Returns one ContactInformation, not an array. A Nothing reply passes through the cast
        ' unchanged.
        Return CType(results(0),ContactInformation)
    End Function
    
    Public Overloads Sub DeleteContactRecordAsync(ByVal Contactid As Long)
        Me.DeleteContactRecordAsync(Contactid, Nothing)
    End Sub
    
    Public Overloads Sub DeleteContactRecordAsync(ByVal Contactid As Long, ByVal userState As Object)
        If (Me.DeleteContactRecordOperationCompleted Is Nothing) Then
            Me.DeleteContactRecordOperationCompleted = AddressOf Me.OnDeleteContactRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteContactRecord", New Object() {Contactid}, Me.DeleteContactRecordOperationCompleted, userState)
    End Sub
    
    Private Overloads Sub OnDeleteContactRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteContactRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteContactRecordCompleted(Me, New DeleteContactRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads one contact by id. InsertContactRecord and DeleteContactRecord exchange the same
    ''' ContactInformation type, so the three calls share one record shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactUpdateRecord(ByVal Contactid As Long) As ContactInformation
        Dim results() As Object = Me.Invoke("GetContactUpdateRecord", New Object() {Contactid})
        Return CType(results(0),ContactInformation)
    End Function
    
    Public Overloads Sub GetContactUpdateRecordAsync(ByVal Contactid As Long)
        Me.GetContactUpdateRecordAsync(Contactid, Nothing)
    End Sub
    
    Public Overloads Sub GetContactUpdateRecordAsync(ByVal Contactid As Long, ByVal userState As Object)
        If (Me.GetContactUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetContactUpdateRecordOperationCompleted = AddressOf Me.OnGetContactUpdateRecordOperationCompleted
        End If
        ' Follows the same lazy delegate setup as the other asynchronous starts. The field is
        ' filled once and reused for every later GetContactUpdateRecordAsync call.
        Me.InvokeAsync("GetContactUpdateRecord", New Object() {Contactid}, Me.GetContactUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Like the other completion handlers, it raises its event through the synchronization context
    ''' that InvokeAsync captured when the call started. In a Windows Forms application, that means
    ''' GetContactUpdateRecordCompleted handlers run on the UI thread.
    ''' </summary>
    Private Overloads Sub OnGetContactUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactUpdateRecordCompleted(Me, New GetContactUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
End Class

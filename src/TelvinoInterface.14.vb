' Wraps a remote SOAP service so that each of its operations can be called as an ordinary method,
' either blocking or in the background. Every operation has the same three parts. A function packs
' its arguments into an object array in wire order, calls the inherited Invoke, and casts the
' first result. A pair of Async overloads lazily creates a per-operation callback and passes the
' same array to InvokeAsync. A private handler turns the untyped completion data into typed event
' args and raises the matching Completed event. Option Strict Off lets the narrowing CType casts
' from Object compile without explicit late-binding checks.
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
    ''' Runs when a background call of this operation finishes. InvokeAsync passes the completion
    ''' data to its callback as a plain Object. The event's backing field is Nothing while no
    ''' handler is attached, and testing it first skips building args nobody would read. This also
    ''' means a finished call with no listener is dropped silently, along with any error it carried.
    ''' </summary>
    Private Sub OnGetUserSearchDeactivatedRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserSearchDeactivatedRecordCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so the cast holds on
            ' that path. Calling this handler directly with any other object would throw
            ' InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. The listener
            ' therefore sees the same failure or cancellation the transport recorded, and the
            ' state object the caller supplied when the call began.
            RaiseEvent GetUserSearchDeactivatedRecordCompleted(Me, New GetUserSearchDeactivatedRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMeasureDataLastN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMeasureDataLastN(ByVal strMeasIds As String) As brisaDex.TelvinoWebServices.MeasureValuesInformation()
        ' Invoke serialises the array as children of a wrapper element named after the operation,
        ' taking element names from this method's parameter names. Renaming strMeasIds therefore
        ' changes the request the server receives. The call blocks until the response arrives and
        ' throws on a SOAP fault or transport failure, so nothing is returned in those cases.
        Dim results() As Object = Me.Invoke("GetMeasureDataLastN", New Object() {strMeasIds})
        ' Response values come back as an Object array with the return value at index 0. If the
        ' response carries no array, CType of Nothing yields Nothing rather than an empty array,
        ' so callers must test for Nothing before looping.
        Return CType(results(0),brisaDex.TelvinoWebServices.MeasureValuesInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMeasureDataLastNAsync(ByVal strMeasIds As String)
        ' Passes Nothing as userState, so completions of calls started through this overload
        ' cannot be told apart by their state object.
        Me.GetMeasureDataLastNAsync(strMeasIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMeasureDataLastNAsync(ByVal strMeasIds As String, ByVal userState As Object)
        ' The callback delegate is created on first use and then reused for every later call of
        ' this operation on the same instance. It lives in a per-instance field, so all background
        ' calls of this operation share it.
        If (Me.GetMeasureDataLastNOperationCompleted Is Nothing) Then
            Me.GetMeasureDataLastNOperationCompleted = AddressOf Me.OnGetMeasureDataLastNOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply is processed off the calling thread, and the
        ' callback is posted back through the synchronization context that was current when this
        ' method ran. When started from a UI thread, the Completed event therefore fires on that
        ' thread.
        Me.InvokeAsync("GetMeasureDataLastN", New Object() {strMeasIds}, Me.GetMeasureDataLastNOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes the completion the same way as the other handlers: nothing happens unless a
    ''' GetMeasureDataLastNCompleted handler is attached.
    ''' </summary>
    Private Sub OnGetMeasureDataLastNOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMeasureDataLastNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMeasureDataLastNCompleted(Me, New GetMeasureDataLastNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEncryptToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEncryptToken(ByVal iLevelID As Integer) As Boolean
        ' iLevelID is sent as a single int element, and the call waits for the service reply
        ' before returning.
        Dim results() As Object = Me.Invoke("VerifyEncryptToken", New Object() {iLevelID})
        ' With Option Strict Off, CType(Nothing, Boolean) gives False. A response without a value
        ' is therefore indistinguishable from a genuine False answer.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyEncryptTokenAsync(ByVal iLevelID As Integer)
        ' Adds a Nothing userState and forwards to the full overload, which does the actual
        ' dispatch.
        Me.VerifyEncryptTokenAsync(iLevelID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyEncryptTokenAsync(ByVal iLevelID As Integer, ByVal userState As Object)
        ' The same lazy initialisation as the other operations: the delegate is built once per
        ' instance and kept in its field.
        If (Me.VerifyEncryptTokenOperationCompleted Is Nothing) Then
            Me.VerifyEncryptTokenOperationCompleted = AddressOf Me.OnVerifyEncryptTokenOperationCompleted
        End If
        ' The argument array here must match the one in VerifyEncryptToken in order and content,
        ' because both paths send through the same SOAP method description.
        Me.InvokeAsync("VerifyEncryptToken", New Object() {iLevelID}, Me.VerifyEncryptTokenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for VerifyEncryptToken. The typed args class is given the raw Results
    ''' array, and the Boolean is read from there by the listener's side.
    ''' </summary>
    Private Sub OnVerifyEncryptTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyEncryptTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyEncryptTokenCompleted(Me, New VerifyEncryptTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateEncryptToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateEncryptToken(ByVal iLevelID As Integer, ByVal iMaxTokens As Integer) As Boolean
        ' Both integers are sent in this array order, which must follow the method's parameter
        ' order. Swapping them would put iMaxTokens in the element named after iLevelID. For
        ' example, a call with (3, 10) sends 3 as iLevelID and 10 as iMaxTokens.
        Dim results() As Object = Me.Invoke("UpdateEncryptToken", New Object() {iLevelID, iMaxTokens})
        ' Like VerifyEncryptToken, a missing return value converts to False, so False can mean
        ' either a refusal or an empty response.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateEncryptTokenAsync(ByVal iLevelID As Integer, ByVal iMaxTokens As Integer)
        ' Forwards both integers unchanged with a Nothing userState.
        Me.UpdateEncryptTokenAsync(iLevelID, iMaxTokens, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateEncryptTokenAsync(ByVal iLevelID As Integer, ByVal iMaxTokens As Integer, ByVal userState As Object)
        If (Me.UpdateEncryptTokenOperationCompleted Is Nothing) Then
            Me.UpdateEncryptTokenOperationCompleted = AddressOf Me.OnUpdateEncryptTokenOperationCompleted
        End If
        ' The background path sends the same two-element array as the blocking call. Only the
        ' result delivery differs: here it arrives through UpdateEncryptTokenCompleted.
        Me.InvokeAsync("UpdateEncryptToken", New Object() {iLevelID, iMaxTokens}, Me.UpdateEncryptTokenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateEncryptTokenCompleted only when a listener is attached; otherwise the outcome
    ''' of the call is discarded.
    ''' </summary>
    Private Sub OnUpdateEncryptTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateEncryptTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateEncryptTokenCompleted(Me, New UpdateEncryptTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBusinessIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetBusinessIDs(ByVal iLType As Integer, ByVal iLLevel As Integer, ByVal strLDesc As String, ByVal iLTokens As Integer, ByVal dtLExpDate As Date, ByVal dtLUpdated As Date, ByVal iStatus As Integer) As Boolean
        ' Seven values are sent in signature order. The two Date arguments are value types and can
        ' never be Nothing, so an unset Date is sent as Date.MinValue rather than omitted. The XML
        ' serializer writes both Dates as dateTime values.
        Dim results() As Object = Me.Invoke("SetBusinessIDs", New Object() {iLType, iLLevel, strLDesc, iLTokens, dtLExpDate, dtLUpdated, iStatus})
        ' The Boolean result follows the same rule as the other Boolean operations: a missing
        ' value becomes False after the CType conversion.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetBusinessIDsAsync(ByVal iLType As Integer, ByVal iLLevel As Integer, ByVal strLDesc As String, ByVal iLTokens As Integer, ByVal dtLExpDate As Date, ByVal dtLUpdated As Date, ByVal iStatus As Integer)
        ' Forwards all seven arguments unchanged and adds a Nothing userState.
        Me.SetBusinessIDsAsync(iLType, iLLevel, strLDesc, iLTokens, dtLExpDate, dtLUpdated, iStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBusinessIDsAsync(ByVal iLType As Integer, ByVal iLLevel As Integer, ByVal strLDesc As String, ByVal iLTokens As Integer, ByVal dtLExpDate As Date, ByVal dtLUpdated As Date, ByVal iStatus As Integer, ByVal userState As Object)
        ' Lazily builds the SetBusinessIDs callback on the first background call and reuses it
        ' afterwards.
        If (Me.SetBusinessIDsOperationCompleted Is Nothing) Then
            Me.SetBusinessIDsOperationCompleted = AddressOf Me.OnSetBusinessIDsOperationCompleted
        End If
        ' The seven-element array must stay in step with the SetBusinessIDs signature. Adding or
        ' reordering a parameter in one place without the other changes what the server receives.
        Me.InvokeAsync("SetBusinessIDs", New Object() {iLType, iLLevel, strLDesc, iLTokens, dtLExpDate, dtLUpdated, iStatus}, Me.SetBusinessIDsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetBusinessIDs. It follows the same check-then-raise pattern, so an
    ''' unobserved failure is lost.
    ''' </summary>
    Private Sub OnSetBusinessIDsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetBusinessIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetBusinessIDsCompleted(Me, New SetBusinessIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceListByCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceListByCompany(ByVal uID As Long) As brisaDex.TelvinoWebServices.DataSourceInformation()
        ' uID is a Long, so it travels as a 64-bit long element. The server sees exactly the value
        ' passed, with no narrowing on this side.
        Dim results() As Object = Me.Invoke("GetDataSourceListByCompany", New Object() {uID})
        ' The cast expects an array of DataSourceInformation. If the response holds no list, the
        ' result is Nothing rather than an empty array.
        Return CType(results(0),brisaDex.TelvinoWebServices.DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceListByCompanyAsync(ByVal uID As Long)
        ' Single-argument convenience overload; the state object is Nothing.
        Me.GetDataSourceListByCompanyAsync(uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceListByCompanyAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSourceListByCompanyOperationCompleted Is Nothing) Then
            Me.GetDataSourceListByCompanyOperationCompleted = AddressOf Me.OnGetDataSourceListByCompanyOperationCompleted
        End If
        ' Starts the background request with the same one-element array as the blocking version
        ' and returns immediately.
        Me.InvokeAsync("GetDataSourceListByCompany", New Object() {uID}, Me.GetDataSourceListByCompanyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDataSourceListByCompanyCompleted when handled, passing along the raw results for
    ''' the typed args to expose.
    ''' </summary>
    Private Sub OnGetDataSourceListByCompanyOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceListByCompanyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourceListByCompanyCompleted(Me, New GetDataSourceListByCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceListForEmails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceListForEmails(ByVal strDSList As String) As brisaDex.TelvinoWebServices.DataSourceInformation()
        ' strDSList is sent as one string element. No splitting, trimming or validation happens on
        ' this side, so its format is whatever the server expects.
        Dim results() As Object = Me.Invoke("GetDataSourceListForEmails", New Object() {strDSList})
        ' Returns Nothing, not an empty array, when the response carries no list, just as
        ' GetDataSourceListByCompany does.
        Return CType(results(0),brisaDex.TelvinoWebServices.DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceListForEmailsAsync(ByVal strDSList As String)
        ' Adds a Nothing userState and delegates to the full overload.
        Me.GetDataSourceListForEmailsAsync(strDSList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceListForEmailsAsync(ByVal strDSList As String, ByVal userState As Object)
        If (Me.GetDataSourceListForEmailsOperationCompleted Is Nothing) Then
            Me.GetDataSourceListForEmailsOperationCompleted = AddressOf Me.OnGetDataSourceListForEmailsOperationCompleted
        End If
        ' Dispatches the same single string in the background; the result arrives through
        ' GetDataSourceListForEmailsCompleted.
        Me.InvokeAsync("GetDataSourceListForEmails", New Object() {strDSList}, Me.GetDataSourceListForEmailsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetDataSourceListForEmails, gated on an attached listener.
    ''' </summary>
    Private Sub OnGetDataSourceListForEmailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceListForEmailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourceListForEmailsCompleted(Me, New GetDataSourceListForEmailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEmailSubscription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEmailSubscription(ByVal lWuID As Long) As Integer
        ' lWuID is sent as a long element, and the call blocks until the reply or a fault.
        Dim results() As Object = Me.Invoke("VerifyEmailSubscription", New Object() {lWuID})
        ' CType(Nothing, Integer) gives 0, so a response without a value reads as 0. Callers that
        ' treat 0 as a real status cannot tell the two cases apart.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyEmailSubscriptionAsync(ByVal lWuID As Long)
        ' Forwards with a Nothing userState.
        Me.VerifyEmailSubscriptionAsync(lWuID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyEmailSubscriptionAsync(ByVal lWuID As Long, ByVal userState As Object)
        If (Me.VerifyEmailSubscriptionOperationCompleted Is Nothing) Then
            Me.VerifyEmailSubscriptionOperationCompleted = AddressOf Me.OnVerifyEmailSubscriptionOperationCompleted
        End If
        ' The background variant sends the same one-element array and reports through
        ' VerifyEmailSubscriptionCompleted.
        Me.InvokeAsync("VerifyEmailSubscription", New Object() {lWuID}, Me.VerifyEmailSubscriptionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds typed args from the completion data only when someone listens for
    ''' VerifyEmailSubscriptionCompleted.
    ''' </summary>
    Private Sub OnVerifyEmailSubscriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyEmailSubscriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyEmailSubscriptionCompleted(Me, New VerifyEmailSubscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmailInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEmailInformation(ByVal lWuID As Long) As brisaDex.TelvinoWebServices.DcsEmailInformation
        ' Uses the same long argument as VerifyEmailSubscription but expects a single object back
        ' instead of a number.
        Dim results() As Object = Me.Invoke("GetEmailInformation", New Object() {lWuID})
        ' The result is one DcsEmailInformation, not an array. It is Nothing when the response
        ' holds no object, so callers must test it before reading fields.
        Return CType(results(0),brisaDex.TelvinoWebServices.DcsEmailInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetEmailInformationAsync(ByVal lWuID As Long)
        ' Adds a Nothing userState and forwards.
        Me.GetEmailInformationAsync(lWuID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetEmailInformationAsync(ByVal lWuID As Long, ByVal userState As Object)
        If (Me.GetEmailInformationOperationCompleted Is Nothing) Then
            Me.GetEmailInformationOperationCompleted = AddressOf Me.OnGetEmailInformationOperationCompleted
        End If
        ' Starts GetEmailInformation in the background. Several calls may be outstanding at once,
        ' and each completion carries its own userState.
        Me.InvokeAsync("GetEmailInformation", New Object() {lWuID}, Me.GetEmailInformationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetEmailInformationCompleted when a handler is attached.
    ''' </summary>
    Private Sub OnGetEmailInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEmailInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEmailInformationCompleted(Me, New GetEmailInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMUserDetailsByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMUserDetailsByUserID(ByVal lUD As Long) As brisaDex.TelvinoWebServices.QDMUserInformation()
        ' lUD is sent as a long element under the wrapper for GetQDMUserDetailsByUserID.
        Dim results() As Object = Me.Invoke("GetQDMUserDetailsByUserID", New Object() {lUD})
        ' Returns an array, which may be Nothing when the response has no list, even though a
        ' single user identifier is passed.
        Return CType(results(0),brisaDex.TelvinoWebServices.QDMUserInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMUserDetailsByUserIDAsync(ByVal lUD As Long)
        ' Forwards with a Nothing userState.
        Me.GetQDMUserDetailsByUserIDAsync(lUD, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMUserDetailsByUserIDAsync(ByVal lUD As Long, ByVal userState As Object)
        If (Me.GetQDMUserDetailsByUserIDOperationCompleted Is Nothing) Then
            Me.GetQDMUserDetailsByUserIDOperationCompleted = AddressOf Me.OnGetQDMUserDetailsByUserIDOperationCompleted
        End If
        ' The background path with the same single-argument array; the result is delivered via
        ' GetQDMUserDetailsByUserIDCompleted.
        Me.InvokeAsync("GetQDMUserDetailsByUserID", New Object() {lUD}, Me.GetQDMUserDetailsByUserIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetQDMUserDetailsByUserID, gated on a listener.
    ''' </summary>
    Private Sub OnGetQDMUserDetailsByUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetQDMUserDetailsByUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMUserDetailsByUserIDCompleted(Me, New GetQDMUserDetailsByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetApFeatureClasification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetApFeatureClasification(ByVal objApClassificationInfo As brisaDex.TelvinoWebServices.ApFeatureClassificationInformation) As brisaDex.TelvinoWebServices.ApFeatureClassificationInformation
        ' The same type is both sent and returned. The argument is serialised to XML, and the
        ' return value is a new instance deserialised from the response. Changes the server makes
        ' appear only in the returned object, never in objApClassificationInfo.
        Dim results() As Object = Me.Invoke("SetApFeatureClasification", New Object() {objApClassificationInfo})
        ' If the response carries no object, the cast yields Nothing, and the caller's original
        ' argument is left as it was.
        Return CType(results(0),brisaDex.TelvinoWebServices.ApFeatureClassificationInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetApFeatureClasificationAsync(ByVal objApClassificationInfo As brisaDex.TelvinoWebServices.ApFeatureClassificationInformation)
        ' Forwards the object with a Nothing userState.
        Me.SetApFeatureClasificationAsync(objApClassificationInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetApFeatureClasificationAsync(ByVal objApClassificationInfo As brisaDex.TelvinoWebServices.ApFeatureClassificationInformation, ByVal userState As Object)
        If (Me.SetApFeatureClasificationOperationCompleted Is Nothing) Then
            Me.SetApFeatureClasificationOperationCompleted = AddressOf Me.OnSetApFeatureClasificationOperationCompleted
        End If
        ' The object is serialised when the request is built. Mutating it after this call returns
        ' may or may not affect what is sent, so callers should not change it while the call is
        ' pending.
        Me.InvokeAsync("SetApFeatureClasification", New Object() {objApClassificationInfo}, Me.SetApFeatureClasificationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetApFeatureClasificationCompleted with the transport's completion data when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnSetApFeatureClasificationOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetApFeatureClasificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetApFeatureClasificationCompleted(Me, New SetApFeatureClasificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApFeatureClasification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApFeatureClasification(ByVal lTemplateID As Long, ByVal lUserID As Long) As brisaDex.TelvinoWebServices.ApFeatureClassificationInformation()
        ' Two Long values are sent in signature order, template first and user second. For
        ' example, (5, 9) sends 5 as lTemplateID and 9 as lUserID.
        Dim results() As Object = Me.Invoke("GetApFeatureClasification", New Object() {lTemplateID, lUserID})
        ' Returns an array of classification records, or Nothing when the response has no list.
        Return CType(results(0),brisaDex.TelvinoWebServices.ApFeatureClassificationInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApFeatureClasificationAsync(ByVal lTemplateID As Long, ByVal lUserID As Long)
        ' Forwards both identifiers with a Nothing userState.
        Me.GetApFeatureClasificationAsync(lTemplateID, lUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApFeatureClasificationAsync(ByVal lTemplateID As Long, ByVal lUserID As Long, ByVal userState As Object)
        If (Me.GetApFeatureClasificationOperationCompleted Is Nothing) Then
            Me.GetApFeatureClasificationOperationCompleted = AddressOf Me.OnGetApFeatureClasificationOperationCompleted
        End If
        ' Background variant with the same two-element array; the result arrives through
        ' GetApFeatureClasificationCompleted.
        Me.InvokeAsync("GetApFeatureClasification", New Object() {lTemplateID, lUserID}, Me.GetApFeatureClasificationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetApFeatureClasification, gated on a listener.
    ''' </summary>
    Private Sub OnGetApFeatureClasificationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApFeatureClasificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApFeatureClasificationCompleted(Me, New GetApFeatureClasificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApFeatureClasificationByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApFeatureClasificationByUserID(ByVal lUserID As Long) As brisaDex.TelvinoWebServices.ApFeatureClassificationInformation()
        ' Unlike GetApFeatureClasification, this sends only the user identifier, so the wrapper
        ' element has a single child.
        Dim results() As Object = Me.Invoke("GetApFeatureClasificationByUserID", New Object() {lUserID})
        ' The array result may be Nothing, as with the other list-returning operations.
        Return CType(results(0),brisaDex.TelvinoWebServices.ApFeatureClassificationInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApFeatureClasificationByUserIDAsync(ByVal lUserID As Long)
        ' Forwards with a Nothing userState.
        Me.GetApFeatureClasificationByUserIDAsync(lUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApFeatureClasificationByUserIDAsync(ByVal lUserID As Long, ByVal userState As Object)
        If (Me.GetApFeatureClasificationByUserIDOperationCompleted Is Nothing) Then
            Me.GetApFeatureClasificationByUserIDOperationCompleted = AddressOf Me.OnGetApFeatureClasificationByUserIDOperationCompleted
        End If
        ' Starts the single-argument background request and returns immediately.
        Me.InvokeAsync("GetApFeatureClasificationByUserID", New Object() {lUserID}, Me.GetApFeatureClasificationByUserIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetApFeatureClasificationByUserIDCompleted when handled.
    ''' </summary>
    Private Sub OnGetApFeatureClasificationByUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApFeatureClasificationByUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApFeatureClasificationByUserIDCompleted(Me, New GetApFeatureClasificationByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteApFeatureClasification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteApFeatureClasification(ByVal lApFeatSetupID As Long) As Boolean
        ' lApFeatSetupID is sent as a long element, and the call blocks for the reply.
        Dim results() As Object = Me.Invoke("DeleteApFeatureClasification", New Object() {lApFeatSetupID})
        ' A missing return value becomes False, the same result as a reported failure to delete.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteApFeatureClasificationAsync(ByVal lApFeatSetupID As Long)
        ' Adds a Nothing userState and forwards.
        Me.DeleteApFeatureClasificationAsync(lApFeatSetupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteApFeatureClasificationAsync(ByVal lApFeatSetupID As Long, ByVal userState As Object)
        If (Me.DeleteApFeatureClasificationOperationCompleted Is Nothing) Then
            Me.DeleteApFeatureClasificationOperationCompleted = AddressOf Me.OnDeleteApFeatureClasificationOperationCompleted
        End If
        ' The background delete sends the same identifier; its Boolean outcome reaches listeners
        ' only through DeleteApFeatureClasificationCompleted.
        Me.InvokeAsync("DeleteApFeatureClasification", New Object() {lApFeatSetupID}, Me.DeleteApFeatureClasificationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the delete. Without a listener, the outcome of the delete is never
    ''' observed.
    ''' </summary>
    Private Sub OnDeleteApFeatureClasificationOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteApFeatureClasificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteApFeatureClasificationCompleted(Me, New DeleteApFeatureClasificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApsetupParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApsetupParameters(ByVal lSetupID As Long, ByVal directoryPath As String) As String
        ' Both values go to the server in order. directoryPath is sent as a plain string, with no
        ' path checking or normalisation on this side.
        Dim results() As Object = Me.Invoke("GetApsetupParameters", New Object() {lSetupID, directoryPath})
        ' CType of Nothing to String stays Nothing, so callers must handle a Nothing result as
        ' well as an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApsetupParametersAsync(ByVal lSetupID As Long, ByVal directoryPath As String)
        ' Forwards both arguments with a Nothing userState.
        Me.GetApsetupParametersAsync(lSetupID, directoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApsetupParametersAsync(ByVal lSetupID As Long, ByVal directoryPath As String, ByVal userState As Object)
        If (Me.GetApsetupParametersOperationCompleted Is Nothing) Then
            Me.GetApsetupParametersOperationCompleted = AddressOf Me.OnGetApsetupParametersOperationCompleted
        End If
        ' Background variant with the same two-element array; the string result comes back through
        ' GetApsetupParametersCompleted.
        Me.InvokeAsync("GetApsetupParameters", New Object() {lSetupID, directoryPath}, Me.GetApsetupParametersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetApsetupParameters. It raises the event only when a handler is
    ''' attached, as every handler in the class does.
    ''' </summary>
    Private Sub OnGetApsetupParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApsetupParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw results, error, cancellation flag and userState
            ' unchanged, matching the other operations.
            RaiseEvent GetApsetupParametersCompleted(Me, New GetApsetupParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class

' Client-side SOAP proxy methods that call operations on a remote web service, each offered both
' as a blocking call and as an event-based asynchronous call. The blocking function hands its
' operation name and an argument array to Invoke, then casts the first element of the returned
' array to the declared return type. The async overloads create a per-operation completion
' delegate on first use, store it in a field, and pass it with an optional user state to
' InvokeAsync. When the call finishes, the matching private On...Completed handler wraps the
' InvokeCompletedEventArgs in an operation-specific event args object and raises that operation's
' Completed event. Each operation uses its own delegate field and its own event, so async calls to
' different operations share no completion state.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion handler for the GetRecordsCountByID asynchronous call. InvokeAsync passes an
    ''' InvokeCompletedEventArgs boxed as Object, which is why the parameter is untyped and is cast
    ''' below.
    ''' </summary>
    Private Sub OnGetRecordsCountByIDOperationCompleted(ByVal arg As Object)
        ' GetRecordsCountByIDCompletedEvent is the backing delegate that Visual Basic creates for
        ' the GetRecordsCountByIDCompleted event. Testing it first skips building event args when
        ' no handler is attached.
        If (Not (Me.GetRecordsCountByIDCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs to this callback. Passing any other
            ' object would throw InvalidCastException at this cast.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
            ' cancelled call also arrives here, with Error or Cancelled set, so handlers must
            ' check those before trusting the results.
            RaiseEvent GetRecordsCountByIDCompleted(Me, New GetRecordsCountByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGenericNameByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGenericNameByID(ByVal iTableID As Integer, ByVal lID As Long) As DcsGenericInformation()
        ' Invoke blocks until the response arrives, and a SOAP fault surfaces as an exception
        ' thrown from here. The string must match this method's name exactly, because the base
        ' class looks up the SOAP settings on the method that carries that name. Arguments are
        ' serialized in array order as child elements named after the parameters:
        ' GetGenericNameByID(3, 42) sends iTableID=3, then lID=42.
        Dim results() As Object = Me.Invoke("GetGenericNameByID", New Object() {iTableID, lID})
        ' Invoke returns the return value first, followed by any ByRef values. This operation has
        ' none, so only index 0 is read.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetGenericNameByIDAsync(ByVal iTableID As Integer, ByVal lID As Long)
        ' The short overload passes Nothing as userState, so handlers receive no state object for
        ' telling calls made this way apart.
        Me.GetGenericNameByIDAsync(iTableID, lID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetGenericNameByIDAsync(ByVal iTableID As Integer, ByVal lID As Long, ByVal userState As Object)
        ' The callback delegate is created on the first async call and then reused. Every
        ' GetGenericNameByIDAsync call on this instance therefore completes through
        ' OnGetGenericNameByIDOperationCompleted.
        If (Me.GetGenericNameByIDOperationCompleted Is Nothing) Then
            Me.GetGenericNameByIDOperationCompleted = AddressOf Me.OnGetGenericNameByIDOperationCompleted
        End If
        ' InvokeAsync returns immediately. The argument array must keep the same order as the
        ' blocking call, and userState comes back unchanged in the Completed event args so callers
        ' can match responses to requests.
        Me.InvokeAsync("GetGenericNameByID", New Object() {iTableID, lID}, Me.GetGenericNameByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGenericNameByIDOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached. Otherwise the response is dropped
        ' once this method returns.
        If (Not (Me.GetGenericNameByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on uncast. Unlike the blocking call, nothing here
            ' converts results(0) to DcsGenericInformation().
            RaiseEvent GetGenericNameByIDCompleted(Me, New GetGenericNameByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatisticsValuesByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStatisticsValuesByUserID(ByVal lID As Long) As DcsGenericInformation()
        ' A single Long is sent as the lID element. For example, GetStatisticsValuesByUserID(7)
        ' sends lID=7 and returns whatever DcsGenericInformation array the service sends back.
        ' That is the same element type GetGenericNameByID returns.
        Dim results() As Object = Me.Invoke("GetStatisticsValuesByUserID", New Object() {lID})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatisticsValuesByUserIDAsync(ByVal lID As Long)
        ' Delegates to the two-argument overload with no user state.
        Me.GetStatisticsValuesByUserIDAsync(lID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatisticsValuesByUserIDAsync(ByVal lID As Long, ByVal userState As Object)
        ' The same lazy, reuse-once pattern as the other operations, kept in this operation's own
        ' field so its completions never reach another operation's handler.
        If (Me.GetStatisticsValuesByUserIDOperationCompleted Is Nothing) Then
            Me.GetStatisticsValuesByUserIDOperationCompleted = AddressOf Me.OnGetStatisticsValuesByUserIDOperationCompleted
        End If
        ' The operation name string must match both the blocking method's name and the name used
        ' in the completion path, or the base class cannot find the SOAP settings.
        Me.InvokeAsync("GetStatisticsValuesByUserID", New Object() {lID}, Me.GetStatisticsValuesByUserIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatisticsValuesByUserIDOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the completed statistics call is silently ignored.
        If (Not (Me.GetStatisticsValuesByUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are carried through, so a fault from the service appears in the
            ' event args rather than as a thrown exception.
            RaiseEvent GetStatisticsValuesByUserIDCompleted(Me, New GetStatisticsValuesByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetActivityUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetActivityUser(ByVal objActivityUserInformation As ActivityUserInformation) As ActivityUserInformation
        ' The ActivityUserInformation object is serialized into the request, and the response is
        ' deserialized into a new instance. Values the service changes therefore appear only on
        ' the returned object, not on the argument passed in.
        Dim results() As Object = Me.Invoke("SetActivityUser", New Object() {objActivityUserInformation})
        Return CType(results(0),ActivityUserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetActivityUserAsync(ByVal objActivityUserInformation As ActivityUserInformation)
        ' Passes Nothing as userState to the full overload.
        Me.SetActivityUserAsync(objActivityUserInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetActivityUserAsync(ByVal objActivityUserInformation As ActivityUserInformation, ByVal userState As Object)
        ' Created once per instance and reused for every later SetActivityUserAsync call.
        If (Me.SetActivityUserOperationCompleted Is Nothing) Then
            Me.SetActivityUserOperationCompleted = AddressOf Me.OnSetActivityUserOperationCompleted
        End If
        ' The argument object is serialized when the request is sent. Changing it before then
        ' could alter what the service receives.
        Me.InvokeAsync("SetActivityUser", New Object() {objActivityUserInformation}, Me.SetActivityUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetActivityUserOperationCompleted(ByVal arg As Object)
        ' Skips building SetActivityUserCompletedEventArgs when nobody listens.
        If (Not (Me.SetActivityUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw results. The returned ActivityUserInformation, if any, sits at
            ' index 0 of invokeArgs.Results.
            RaiseEvent SetActivityUserCompleted(Me, New SetActivityUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SLErrorLogfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SLErrorLogfile(ByVal strServiceName As String) As String
        ' One string argument goes out as the strServiceName element, and the service's string
        ' reply is returned as is.
        Dim results() As Object = Me.Invoke("SLErrorLogfile", New Object() {strServiceName})
        ' The cast is a reference conversion from Object to String, so a reply with no value comes
        ' back as Nothing rather than failing here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SLErrorLogfileAsync(ByVal strServiceName As String)
        ' Passes Nothing as userState to the full overload.
        Me.SLErrorLogfileAsync(strServiceName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SLErrorLogfileAsync(ByVal strServiceName As String, ByVal userState As Object)
        ' Lazily wires the completion handler the first time this operation is called
        ' asynchronously.
        If (Me.SLErrorLogfileOperationCompleted Is Nothing) Then
            Me.SLErrorLogfileOperationCompleted = AddressOf Me.OnSLErrorLogfileOperationCompleted
        End If
        ' The argument array order and contents must stay identical to the blocking call above.
        Me.InvokeAsync("SLErrorLogfile", New Object() {strServiceName}, Me.SLErrorLogfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnSLErrorLogfileOperationCompleted(ByVal arg As Object)
        ' Raised only when a handler is attached to SLErrorLogfileCompleted.
        If (Not (Me.SLErrorLogfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SLErrorLogfileCompleted(Me, New SLErrorLogfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindAvailableBusinessUnits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindAvailableBusinessUnits(ByVal uID As Long) As BusUnitInformation()
        ' uID is both the argument and the element name on the wire, so renaming the parameter
        ' changes the request XML the service receives.
        Dim results() As Object = Me.Invoke("FindAvailableBusinessUnits", New Object() {uID})
        ' The cast yields a BusUnitInformation array. Callers should allow for Nothing when the
        ' response carries no elements.
        Return CType(results(0),BusUnitInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindAvailableBusinessUnitsAsync(ByVal uID As Long)
        Me.FindAvailableBusinessUnitsAsync(uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindAvailableBusinessUnitsAsync(ByVal uID As Long, ByVal userState As Object)
        ' Shares the same once-only delegate setup used by every async operation in this class.
        If (Me.FindAvailableBusinessUnitsOperationCompleted Is Nothing) Then
            Me.FindAvailableBusinessUnitsOperationCompleted = AddressOf Me.OnFindAvailableBusinessUnitsOperationCompleted
        End If
        ' Completion arrives later through OnFindAvailableBusinessUnitsOperationCompleted, not as
        ' a return value.
        Me.InvokeAsync("FindAvailableBusinessUnits", New Object() {uID}, Me.FindAvailableBusinessUnitsOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindAvailableBusinessUnitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindAvailableBusinessUnitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome unchanged to FindAvailableBusinessUnitsCompleted handlers.
            RaiseEvent FindAvailableBusinessUnitsCompleted(Me, New FindAvailableBusinessUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccessibleDataSource", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAccessibleDataSource(ByVal bID As Long, ByVal uId As Long, ByVal sID As Long, ByVal cID As Long, ByVal pID As Long) As DataSourceInformation()
        ' Five Long values are sent positionally in the order bID, uId, sID, cID, pID. Swapping
        ' two of them still compiles but queries different values. For example,
        ' GetAccessibleDataSource(1, 2, 3, 4, 5) sends bID=1, uId=2, sID=3, cID=4, pID=5. The
        ' second element is named uId, with a lowercase d.
        Dim results() As Object = Me.Invoke("GetAccessibleDataSource", New Object() {bID, uId, sID, cID, pID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAccessibleDataSourceAsync(ByVal bID As Long, ByVal uId As Long, ByVal sID As Long, ByVal cID As Long, ByVal pID As Long)
        ' The short overload forwards all five IDs and adds Nothing as userState.
        Me.GetAccessibleDataSourceAsync(bID, uId, sID, cID, pID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAccessibleDataSourceAsync(ByVal bID As Long, ByVal uId As Long, ByVal sID As Long, ByVal cID As Long, ByVal pID As Long, ByVal userState As Object)
        ' The delegate field is filled on the first async call only.
        If (Me.GetAccessibleDataSourceOperationCompleted Is Nothing) Then
            Me.GetAccessibleDataSourceOperationCompleted = AddressOf Me.OnGetAccessibleDataSourceOperationCompleted
        End If
        ' This array must list the five IDs in exactly the same order as the blocking call, or the
        ' async and blocking paths would send different requests for the same arguments.
        Me.InvokeAsync("GetAccessibleDataSource", New Object() {bID, uId, sID, cID, pID}, Me.GetAccessibleDataSourceOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAccessibleDataSourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAccessibleDataSourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the untyped Results array wrapped in
            ' GetAccessibleDataSourceCompletedEventArgs.
            RaiseEvent GetAccessibleDataSourceCompleted(Me, New GetAccessibleDataSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartInformationList(ByVal dSID As Long) As PartInformation()
        ' dSID is the only argument. The reply is cast to a PartInformation array.
        Dim results() As Object = Me.Invoke("GetPartInformationList", New Object() {dSID})
        Return CType(results(0),PartInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartInformationListAsync(ByVal dSID As Long)
        ' Forwards to the full overload with no user state.
        Me.GetPartInformationListAsync(dSID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartInformationListAsync(ByVal dSID As Long, ByVal userState As Object)
        If (Me.GetPartInformationListOperationCompleted Is Nothing) Then
            Me.GetPartInformationListOperationCompleted = AddressOf Me.OnGetPartInformationListOperationCompleted
        End If
        ' Starts the call without blocking. The result reaches callers only through
        ' GetPartInformationListCompleted.
        Me.InvokeAsync("GetPartInformationList", New Object() {dSID}, Me.GetPartInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised after the response or failure is known, carrying Error and Cancelled along
            ' with the results.
            RaiseEvent GetPartInformationListCompleted(Me, New GetPartInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetDeviceInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetDeviceInformationList(ByVal pID As Long, ByVal uID As Long) As DataSet_DeviceInformation()
        ' pID is sent before uID. Passing them the other way round sends swapped values, because
        ' both are Long and the compiler cannot catch the mistake.
        Dim results() As Object = Me.Invoke("GetDataSetDeviceInformationList", New Object() {pID, uID})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetDeviceInformationListAsync(ByVal pID As Long, ByVal uID As Long)
        ' Passes Nothing as userState to the full overload.
        Me.GetDataSetDeviceInformationListAsync(pID, uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetDeviceInformationListAsync(ByVal pID As Long, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSetDeviceInformationListOperationCompleted Is Nothing) Then
            Me.GetDataSetDeviceInformationListOperationCompleted = AddressOf Me.OnGetDataSetDeviceInformationListOperationCompleted
        End If
        ' Keeps the pID, uID order of the blocking call.
        Me.InvokeAsync("GetDataSetDeviceInformationList", New Object() {pID, uID}, Me.GetDataSetDeviceInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetDeviceInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetDeviceInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome to GetDataSetDeviceInformationListCompleted handlers.
            RaiseEvent GetDataSetDeviceInformationListCompleted(Me, New GetDataSetDeviceInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNumberOfRecordsInBetweenDates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNumberOfRecordsInBetweenDates(ByVal sStartDate As String, ByVal sEndDate As String) As Long
        ' The two dates travel as plain strings, not DateTime. Their format is whatever the caller
        ' builds, and this method does no parsing or validation before sending them.
        Dim results() As Object = Me.Invoke("GetNumberOfRecordsInBetweenDates", New Object() {sStartDate, sEndDate})
        ' Unboxes the deserialized value to a 64-bit Long. This value-type conversion throws if
        ' results(0) is Nothing, unlike the array and string casts elsewhere.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfRecordsInBetweenDatesAsync(ByVal sStartDate As String, ByVal sEndDate As String)
        ' Passes Nothing as userState to the full overload.
        Me.GetNumberOfRecordsInBetweenDatesAsync(sStartDate, sEndDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfRecordsInBetweenDatesAsync(ByVal sStartDate As String, ByVal sEndDate As String, ByVal userState As Object)
        If (Me.GetNumberOfRecordsInBetweenDatesOperationCompleted Is Nothing) Then
            Me.GetNumberOfRecordsInBetweenDatesOperationCompleted = AddressOf Me.OnGetNumberOfRecordsInBetweenDatesOperationCompleted
        End If
        ' The start and end strings keep their positions: start first, end second.
        Me.InvokeAsync("GetNumberOfRecordsInBetweenDates", New Object() {sStartDate, sEndDate}, Me.GetNumberOfRecordsInBetweenDatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNumberOfRecordsInBetweenDatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNumberOfRecordsInBetweenDatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the count, along with Error and Cancelled, to
            ' GetNumberOfRecordsInBetweenDatesCompleted handlers.
            RaiseEvent GetNumberOfRecordsInBetweenDatesCompleted(Me, New GetNumberOfRecordsInBetweenDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportData(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The return is marked base64Binary, so the response element's text has already been
        ' decoded from base64 into raw bytes when Invoke returns.
        Dim results() As Object = Me.Invoke("GetExportData", New Object() {objExportDataInfo})
        ' The byte array is returned directly. Its meaning depends on the export settings in
        ' objExportDataInfo.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        Me.GetExportDataAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        ' Lazily creates the completion delegate for GetExportData.
        If (Me.GetExportDataOperationCompleted Is Nothing) Then
            Me.GetExportDataOperationCompleted = AddressOf Me.OnGetExportDataOperationCompleted
        End If
        ' The export settings object is sent asynchronously. The bytes reach callers only through
        ' GetExportDataCompleted.
        Me.InvokeAsync("GetExportData", New Object() {objExportDataInfo}, Me.GetExportDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportDataCompleted(Me, New GetExportDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataByJob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataByJob(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' This sends the same TelvinoExportDataInformation type as GetExportData but calls a
        ' different operation. The operation name string alone decides which server method
        ' runs.
        Dim results() As Object = Me.Invoke("GetExportDataByJob", New Object() {objExportDataInfo})
        ' Uses the same base64 decoding of the byte array result as GetExportData.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataByJobAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' Passes Nothing as userState to the full overload.
        Me.GetExportDataByJobAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataByJobAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataByJobOperationCompleted Is Nothing) Then
            Me.GetExportDataByJobOperationCompleted = AddressOf Me.OnGetExportDataByJobOperationCompleted
        End If
        ' The completion for this operation goes through OnGetExportDataByJobOperationCompleted,
        ' kept separate from GetExportData's handler.
        Me.InvokeAsync("GetExportDataByJob", New Object() {objExportDataInfo}, Me.GetExportDataByJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataByJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataByJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the job export result unchanged to GetExportDataByJobCompleted handlers.
            RaiseEvent GetExportDataByJobCompleted(Me, New GetExportDataByJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportTemplateDataByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportTemplateDataByID(ByVal apReportID As Long) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' apReportID is the single Long argument. The reply is base64-decoded into a byte array,
        ' as with the other export calls.
        Dim results() As Object = Me.Invoke("GetExportTemplateDataByID", New Object() {apReportID})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportTemplateDataByIDAsync(ByVal apReportID As Long)
        ' Forwards to the full overload with no user state.
        Me.GetExportTemplateDataByIDAsync(apReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportTemplateDataByIDAsync(ByVal apReportID As Long, ByVal userState As Object)
        If (Me.GetExportTemplateDataByIDOperationCompleted Is Nothing) Then
            Me.GetExportTemplateDataByIDOperationCompleted = AddressOf Me.OnGetExportTemplateDataByIDOperationCompleted
        End If
        ' Starts the template fetch asynchronously, using this operation's own cached callback.
        Me.InvokeAsync("GetExportTemplateDataByID", New Object() {apReportID}, Me.GetExportTemplateDataByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportTemplateDataByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportTemplateDataByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the template bytes, or the error, to GetExportTemplateDataByIDCompleted
            ' handlers.
            RaiseEvent GetExportTemplateDataByIDCompleted(Me, New GetExportTemplateDataByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportXMLDataInByte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportXMLDataInByte(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Takes the same TelvinoExportDataInformation argument as GetExportData. The operation
        ' name alone decides which server method produces the returned bytes.
        Dim results() As Object = Me.Invoke("GetExportXMLDataInByte", New Object() {objExportDataInfo})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportXMLDataInByteAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' Passes Nothing as userState to the full overload.
        Me.GetExportXMLDataInByteAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportXMLDataInByteAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportXMLDataInByteOperationCompleted Is Nothing) Then
            Me.GetExportXMLDataInByteOperationCompleted = AddressOf Me.OnGetExportXMLDataInByteOperationCompleted
        End If
        ' Asynchronous form of the XML byte export. The result reaches callers only through
        ' GetExportXMLDataInByteCompleted.
        Me.InvokeAsync("GetExportXMLDataInByte", New Object() {objExportDataInfo}, Me.GetExportXMLDataInByteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportXMLDataInByteOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportXMLDataInByteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportXMLDataInByteCompleted(Me, New GetExportXMLDataInByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFileName(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer) As String
        ' Three arguments are sent in order: the export settings object, a directory path string,
        ' and useTempTable as an Integer rather than a Boolean. The service's string reply is
        ' returned unchanged.
        Dim results() As Object = Me.Invoke("GetExportDataFileName", New Object() {objExportDataInfo, DirectoryPath, useTempTable})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFileNameAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer)
        ' Forwards all three export arguments and adds Nothing as userState.
        Me.GetExportDataFileNameAsync(objExportDataInfo, DirectoryPath, useTempTable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFileNameAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer, ByVal userState As Object)
        If (Me.GetExportDataFileNameOperationCompleted Is Nothing) Then
            Me.GetExportDataFileNameOperationCompleted = AddressOf Me.OnGetExportDataFileNameOperationCompleted
        End If
        ' The argument array must keep the object, path, flag order used by the blocking call.
        Me.InvokeAsync("GetExportDataFileName", New Object() {objExportDataInfo, DirectoryPath, useTempTable}, Me.GetExportDataFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataFileNameOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached. Otherwise the file name reply is
        ' discarded.
        If (Not (Me.GetExportDataFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome to GetExportDataFileNameCompleted handlers. Error or Cancelled
            ' is set instead of a usable result when the call did not succeed.
            RaiseEvent GetExportDataFileNameCompleted(Me, New GetExportDataFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class

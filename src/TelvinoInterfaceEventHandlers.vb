' Declares public delegate types that fix the shape of completion handlers. Each is a Sub that
' takes the sender as Object plus an event-args object whose type name repeats the delegate's
' stem. Every declaration carries the GeneratedCodeAttribute naming System.Web.Services. Most
' delegates take a dedicated args class. A run of fourteen instead uses the base
' System.ComponentModel.AsyncCompletedEventArgs, which gives a handler only the error,
' cancellation and user-state fields. The file holds no state and imposes no call order; it only
' defines the types that events and handler methods must match.
Option Strict Off
Option Explicit On

''' <summary>
''' The attribute stores the producing tool name and a version string as metadata only. It does not
''' change how the delegate is created or invoked, although analyzers and coverage tools commonly
''' use it to skip generated members. A method can serve as this handler when it is a Sub whose
''' parameters accept Object and GetBusinessIdExpDateCompletedEventArgs. VB relaxed delegate
''' conversion also accepts a Sub with wider parameter types, or a Sub with no parameters at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBusinessIdExpDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetBusinessIdExpDateCompletedEventArgs)

''' <summary>
''' The delegate, its args class and any event declared with this type are linked only by exact type
''' references. The stem must be written exactly as it appears here, including the Bussines
''' spelling. Changing the spelling in one place without the others means the name refers to a
''' different, undefined type and compilation stops.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBussinesListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBussinesListByGroupIDCompletedEventArgs)

''' <summary>
''' Delegate types in .NET are nominal. An instance of this type cannot be stored in a variable of
''' the Customer variant declared next, even though the two shapes look parallel, because each names
''' a different args class. One method can still be turned into several delegate types with
''' AddressOf, provided its parameters accept each of the args types involved.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSupplierListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupplierListByGroupIDCompletedEventArgs)

''' <summary>
''' Calling an instance of this delegate runs its target methods synchronously on the calling thread
''' and returns nothing, since it is a Sub. Any outcome a handler produces has to travel through the
''' args object, through fields it sets, or through other side effects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomerListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerListByGroupIDCompletedEventArgs)

''' <summary>
''' When several handlers are combined into one instance, for example by repeated AddHandler calls,
''' invoking it calls them in the order they were added. If one handler throws, the exception
''' propagates to the invoker and the handlers after it in the list do not run.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramListByGroupIDCompletedEventArgs)

''' <summary>
''' Invoking a delegate variable that holds Nothing throws NullReferenceException. RaiseEvent on an
''' event with no handlers attached does nothing. Code that stores a
''' CheckCustomHlcSetupForDatasourceCompletedEventHandler in a field and calls it directly therefore
''' has to test the field for Nothing first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CheckCustomHlcSetupForDatasourceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCustomHlcSetupForDatasourceCompletedEventArgs)

''' <summary>
''' The delegate performs no argument checks. If the raiser passes Nothing for e, a handler that
''' reads members of UpdateHlcStdConfigCompletedEventArgs without a guard fails with
''' NullReferenceException inside the handler, not at the point of invocation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateHlcStdConfigCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateHlcStdConfigCompletedEventArgs)

''' <summary>
''' sender is typed as Object. A handler in a file with Option Strict On needs DirectCast or TryCast
''' to reach the raising object's members. Under Option Strict Off, as in this file, late-bound
''' member access on sender compiles and is resolved at run time, so a wrong member name only fails
''' when the handler executes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsStdHlcIncludedCompletedEventHandler(ByVal sender As Object, ByVal e As IsStdHlcIncludedCompletedEventArgs)

''' <summary>
''' RemoveHandler only detaches a handler when given a delegate that targets the same method on the
''' same instance. A lambda written out twice produces two distinct delegates, so a lambda handler
''' for this type must be kept in a variable if it has to be removed later.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateContactByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateContactByGroupIDCompletedEventArgs)

''' <summary>
''' These types are Public at namespace level, so any file in the project and any referencing
''' assembly can use them. Narrowing this access would also require narrowing every Public event or
''' member whose signature exposes the delegate; otherwise the compiler rejects the wider member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactListByGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactListByGroupCompletedEventArgs)

''' <summary>
''' This delegate and the next three, for Update, Add and Deactivate of the summary report type,
''' form one run of four. Each takes its own args class. One handler method can serve all four only
''' if its second parameter accepts every one of those classes, for example by declaring it As
''' Object and casting inside.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryReportTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryReportTypeListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSummaryReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSummaryReportTypeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddSummaryReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As AddSummaryReportTypeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeactivateSummaryReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As DeactivateSummaryReportTypeCompletedEventArgs)

''' <summary>
''' Like its neighbours, this delegate is a complete type on its own. What a handler can read about
''' the finished operation depends solely on the members of
''' GetPrevSatelliteSessionCompletedEventArgs. Nothing in this declaration adds to or restricts
''' those members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPrevSatelliteSessionCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrevSatelliteSessionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAllBatchIDByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllBatchIDByDataSetIDCompletedEventArgs)

''' <summary>
''' InsertExceptionReview and GetResolutionList sit next to each other but are unrelated types.
''' Attaching a handler written for one to an event declared with the other fails at compile time,
''' because the second parameter types do not match and neither converts to the other by widening.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertExceptionReviewCompletedEventHandler(ByVal sender As Object, ByVal e As InsertExceptionReviewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetResolutionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetResolutionListCompletedEventArgs)

''' <summary>
''' A long compound stem such as this one must be repeated unchanged in the args class name and
''' wherever the delegate is referenced. VB resolves the name by identifier only, so any
''' abbreviation simply names a different type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventArgs)

''' <summary>
''' GetXMLDataBySQLQuery and the later GetXmlData are separate delegate types with separate args
''' classes. Despite the similar stems, a handler written for one is not a handler for the other,
''' and their letter case does not link them either.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetXMLDataBySQLQueryCompletedEventHandler(ByVal sender As Object, ByVal e As GetXMLDataBySQLQueryCompletedEventArgs)

''' <summary>
''' This delegate and GetSearchDataSetupViewRecord further down are distinct types. Code that moves
''' from one operation to the other must change both the handler's second parameter type and the
''' event it is attached to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchDataSetupViewRecordNewCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchDataSetupViewRecordNewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageMeasListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageMeasListCompletedEventArgs)

''' <summary>
''' The five Activate delegates from here through ActivateDataSetupRecord each take their own args
''' class. A single shared handler is possible only by widening e, for example to Object, which VB
''' relaxed conversion permits. The handler then has to cast e to the specific type before reading
''' anything from it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateBussinesRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateBussinesRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateCompanyRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateCompanyRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateCustomerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateCustomerRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateProgramRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateDataSetupRecordCompletedEventArgs)

''' <summary>
''' The Delete prefix carries no semantics at the type level. This delegate differs from the Get and
''' Update delegates around it only by its name and its args class, and the signature shape is
''' identical.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteNominalForDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteNominalForDatasetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataBatchDownLoadCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataBatchDownLoadCompletedEventArgs)

''' <summary>
''' UpdateDataSourcePermForDataSource is distinct from the UpdateDataSourcePermRecord and
''' SpUpdateDataSourcePermRecord delegates declared much later. The three are not interchangeable,
''' because each binds to its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDataSourcePermForDataSourceCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataSourcePermForDataSourceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetDeviceDetailInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetDeviceDetailInformationListCompletedEventArgs)

''' <summary>
''' A handler matching this delegate runs on whatever thread invokes it. The declaration makes no
''' promise about the UI thread, so any thread affinity has to be established by the code that
''' raises the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDatapullSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As SetDatapullSessionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAtransLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetAtransLogReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateDatasourceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateTemplateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAuxListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuxListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAuxValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuxValuesCompletedEventArgs)

''' <summary>
''' SendGroupEmail and the later SendGroupEmailMsg are separate delegate types. A handler prepared
''' for one does not receive notifications declared with the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendGroupEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendGroupEmailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataByMeasXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataByMeasXMLCompletedEventArgs)

''' <summary>
''' GetBinCreation, the later SetStagingBinCreation and BinCreation are three independent delegate
''' types that share a word. Changing one does not affect the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBinCreationCompletedEventHandler(ByVal sender As Object, ByVal e As GetBinCreationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDPSessionFileCompletedEventHandler(ByVal sender As Object, ByVal e As GetDPSessionFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsDatasetUsedInHlcCompletedEventHandler(ByVal sender As Object, ByVal e As IsDatasetUsedInHlcCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsDatasetUsedInSummaryStatsCompletedEventHandler(ByVal sender As Object, ByVal e As IsDatasetUsedInSummaryStatsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEmailForFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailForFileUploadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendSMSForFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSForFileUploadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEmailDPFailureCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailDPFailureCompletedEventArgs)

''' <summary>
''' IsPendingFiles and the other Is-prefixed delegates return nothing, like every delegate here. Any
''' yes/no answer has to be read from the args object passed to the handler, not from the handler's
''' own return value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsPendingFilesCompletedEventHandler(ByVal sender As Object, ByVal e As IsPendingFilesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As AddFileUploadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetErrorCountBetweenIntervalCompletedEventHandler(ByVal sender As Object, ByVal e As GetErrorCountBetweenIntervalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLicenseNumOfTokensCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseNumOfTokensCompletedEventArgs)

''' <summary>
''' VerifyEligibleActivateUser and ActivateUserRecord are declared back to back. Nothing in these
''' two types orders the corresponding calls, so any required sequence must be enforced by the code
''' that starts them or handles their completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEligibleActivateUserCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEligibleActivateUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateUserRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeactivatedUserSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeactivatedUserSetupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSearchDeactivatedRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSearchDeactivatedRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMeasureDataLastNCompletedEventHandler(ByVal sender As Object, ByVal e As GetMeasureDataLastNCompletedEventArgs)

''' <summary>
''' VerifyEncryptToken and UpdateEncryptToken are independent delegate types. A caller that needs
''' one to finish before the other starts must chain the second call inside the first one's handler,
''' because the types themselves carry no ordering.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEncryptTokenCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEncryptTokenCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateEncryptTokenCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateEncryptTokenCompletedEventArgs)

''' <summary>
''' SetBusinessIDs is a plural stem distinct from the singular-ID stems elsewhere. The args class
''' name repeats it exactly, so pluralization has to be preserved when referencing either one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetBusinessIDsCompletedEventHandler(ByVal sender As Object, ByVal e As SetBusinessIDsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceListByCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceListByCompanyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceListForEmailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceListForEmailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEmailSubscriptionCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEmailSubscriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEmailInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMUserDetailsByUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMUserDetailsByUserIDCompletedEventArgs)

''' <summary>
''' The ApFeatureClasification stem is spelled the same way across the four delegates from here
''' through DeleteApFeatureClasification and in their args classes. A differently spelled name
''' refers to a different type that does not exist here, so references must keep this exact
''' spelling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetApFeatureClasificationCompletedEventHandler(ByVal sender As Object, ByVal e As SetApFeatureClasificationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApFeatureClasificationCompletedEventHandler(ByVal sender As Object, ByVal e As GetApFeatureClasificationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApFeatureClasificationByUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetApFeatureClasificationByUserIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteApFeatureClasificationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteApFeatureClasificationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApsetupParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetApsetupParametersCompletedEventArgs)

''' <summary>
''' UpdateTracefieldsByDataModID, the later UpdateTracefieldsBatchID and UpdateTracefields are three
''' separate delegate types. Code handling more than one of them needs either one handler per type
''' or a handler whose e parameter is widened.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTracefieldsByDataModIDCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTracefieldsByDataModIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IncludeTracefieldByHeaderIDCompletedEventHandler(ByVal sender As Object, ByVal e As IncludeTracefieldByHeaderIDCompletedEventArgs)

''' <summary>
''' SetEventToDataSet and SetEventToPart, with the list delegates declared just after them, have
''' parallel names but four distinct args classes. A maintainer adding a fifth member in the same
''' style must also add its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventToDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventToDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventToPartCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventToPartCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ElapsedTimeFromLastSequenceFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As ElapsedTimeFromLastSequenceFileUploadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetEventFlagListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetEventFlagListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartEventFlagListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartEventFlagListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSmsServiceProviderListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSmsServiceProviderListCompletedEventArgs)

''' <summary>
''' QDMSms keeps an all-caps prefix followed by mixed case. VB identifiers ignore letter case, so
''' QdmSms would name this same type, while any change to the letters themselves would not.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub QDMSmsCompletedEventHandler(ByVal sender As Object, ByVal e As QDMSmsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendSMSDPFailureCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSDPFailureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendBatchSMSDataSetFailCompletedEventHandler(ByVal sender As Object, ByVal e As SendBatchSMSDataSetFailCompletedEventArgs)

''' <summary>
''' The five McStatus delegates from here run list, delete, inactivate, update and set. The
''' inactivate member uses the InActivate stem, unlike the Wf families below, so names cannot be
''' derived mechanically from one family to another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcStatusListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMcStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActivateMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As InActivateMcStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMcStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As SetMcStatusCompletedEventArgs)

''' <summary>
''' The Wf declarations come in three parallel runs of five (list, delete, inactive, update, set)
''' for stage, operations and master. In all three runs the inactivate member uses the InActive
''' stem, not InActivate, and the operations runs use the plural WfOperations throughout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWfStageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetWfStageListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWfStageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActiveWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As InActiveWfStageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWfStageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As SetWfStageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWfOperationsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetWfOperationsListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWfOperationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActiveWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As InActiveWfOperationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWfOperationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As SetWfOperationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWfMasterListCompletedEventHandler(ByVal sender As Object, ByVal e As GetWfMasterListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWfMasterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActiveWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As InActiveWfMasterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWfMasterCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As SetWfMasterCompletedEventArgs)

''' <summary>
''' The McTool run has two list delegates, GetMcToolInformationList and GetMcToolList, before its
''' insert, update, delete and deactivate members. Each has its own args type, so the two list
''' delegates are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcToolInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcToolInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcToolListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcToolListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMcToolRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMcToolRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMcToolRecordCompletedEventArgs)

''' <summary>
''' DeactiveateMcToolRecord and DeactiveateMcOperatorRecord share the Deactiveate spelling, which
''' differs from DeactivateSummaryReportType above. Each spelling is a separate identifier, and
''' references must match the one declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeactiveateMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeactiveateMcToolRecordCompletedEventArgs)

''' <summary>
''' The McOperator run mirrors the McTool run without a second list delegate: list, insert, update,
''' delete and deactivate, each with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcOperatorListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcOperatorListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMcOperatorRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMcOperatorRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMcOperatorRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeactiveateMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeactiveateMcOperatorRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetOperatorInfoFromUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetOperatorInfoFromUserIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineListbyLineCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineListbyLineCompletedEventArgs)

''' <summary>
''' GetMachineStateID, GetMachineStateByMachineID and GetMcMcStateByMachineId are three distinct
''' types. Because VB ignores case, a new name differing from one of them only by ID versus Id would
''' collide with the existing declaration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStateIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStateIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobNameAndBatchIDByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobNameAndBatchIDByDataSetIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStatusReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStatusReportListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetStateLevelsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetStateLevelsListCompletedEventArgs)

''' <summary>
''' InsertSatelliteStation, UpdateSatelliteStationEndTime and the later UpdateSatelliteStationTime
''' are separate delegate types. A handler written for the end-time variant will not bind to the
''' plain time variant.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertSatelliteStationCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSatelliteStationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSatelliteStationEndTimeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSatelliteStationEndTimeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchListWithJobDetailsByJobNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchListWithJobDetailsByJobNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetBatchCompletedEventHandler(ByVal sender As Object, ByVal e As SetBatchCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveMachineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveMachineListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveMcStateListByMachineIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveMcStateListByMachineIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobInspectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobInspectionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineFromDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineFromDatasetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobExceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobExceptionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartDashBoardStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartDashBoardStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveSatelliteStationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveSatelliteStationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportByApIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportByApIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ResolveMachineExceptionCompletedEventHandler(ByVal sender As Object, ByVal e As ResolveMachineExceptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertResolutionCompletedEventHandler(ByVal sender As Object, ByVal e As InsertResolutionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMachineStateCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMachineStateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSatelliteStationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSatelliteStationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomersListByJobIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersListByJobIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWorkOrderForDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkOrderForDatasetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub WorkOrderSubmitListCompletedEventHandler(ByVal sender As Object, ByVal e As WorkOrderSubmitListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSatelliteStationTimeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSatelliteStationTimeCompletedEventArgs)

''' <summary>
''' CreateBatchIdAndWorkOrder writes Id in mixed case while most neighbours use ID. Since VB ignores
''' case, this makes no difference to resolution, but the args class name must still match letter
''' for letter when searched as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CreateBatchIdAndWorkOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBatchIdAndWorkOrderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyBatchNameByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyBatchNameByDataSetIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobIDByJobNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobIDByJobNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTracefieldsBatchIDCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTracefieldsBatchIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchNameByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchNameByDataSetIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchIDByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchIDByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWorkOrderSubmitForDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkOrderSubmitForDatasetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsSatelliteAlreadyRunningCompletedEventHandler(ByVal sender As Object, ByVal e As IsSatelliteAlreadyRunningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobHistoryCompletedEventArgs)

''' <summary>
''' The summary statistics and dashboard setup delegates here each keep their own args class,
''' including the two Xml-suffixed report delegates that follow. The Xml suffix is part of the name
''' only and implies nothing about the args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryStatisticsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStatisticsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertSummaryDashboardSetupCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSummaryDashboardSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSummaryDashboardSetupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSummaryDashboardSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryDashboardSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryDashboardSetupListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryStatsReportXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStatsReportXmlCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineUtilizationXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineUtilizationXmlCompletedEventArgs)

''' <summary>
''' From here through GetEmailActivityList, fourteen delegates declare e as the base
''' AsyncCompletedEventArgs instead of a dedicated class. Handlers for these receive only Error,
''' Cancelled and UserState, with no typed result. Because the parameter type is shared, one handler
''' method with that signature can be attached to all fourteen.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineShopDashboardInfoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExceptionDashboardCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineShopReportListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfMachinesByLineCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' SkipException belongs to the base-args run. A handler should check e.Error and e.Cancelled
''' before acting, since AsyncCompletedEventArgs offers no other outcome data for this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SkipExceptionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' In this run, a handler that needs to tell several pending calls apart can only do so through
''' e.UserState, which carries whatever token the caller supplied. Passing Nothing as that token
''' leaves concurrent calls indistinguishable in the handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetServerTimeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' VerifyWfOperationName also uses the base args. Whatever the verification yields is not reachable
''' through e's declared type, because AsyncCompletedEventArgs has no Result member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyWfOperationNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineListWithBuildingAndLineNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcStatusListByStateGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceListByDSNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetResolutionTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFileNameByJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Last member of the base-args run. Switching any of these fourteen to a dedicated args class
''' later would break handlers that were shared across the run, because a handler declared with the
''' base type cannot be used for a more specific delegate parameter unless that class derives from
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEmailActivityListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Dedicated per-operation args classes resume here and continue for the rest of the file. Handlers
''' from the base-args run above cannot be reused for these unless their parameter is widened.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactEmailListCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactEmailListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEmailModuleListCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailModuleListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStateByMachineIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStateByMachineIDCompletedEventArgs)

''' <summary>
''' CheckTemplateUserPermission and VerifyUserLevelAccess are separate types. Any permission outcome
''' reaches a handler only through each delegate's own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CheckTemplateUserPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As CheckTemplateUserPermissionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyUserLevelAccessCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyUserLevelAccessCompletedEventArgs)

''' <summary>
''' GetSummaryStatsReportTypeList is distinct from GetSummaryReportTypeList near the top. The two
''' stems differ by one word, and mixing them up yields a compile-time type mismatch rather than a
''' run-time error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryStatsReportTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStatsReportTypeListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserListFromActivityCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserListFromActivityCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActivityListInXmlReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetActivityListInXmlReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserActivityReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserActivityReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserKeyActivityReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserKeyActivityReportCompletedEventArgs)

''' <summary>
''' The three log report delegates here, AutoPublishSessionLogReport, DCSATransSessionLogReport and
''' LogCount, share the signature shape only. Their args classes are unrelated by anything declared
''' in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AutoPublishSessionLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As AutoPublishSessionLogReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DCSATransSessionLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As DCSATransSessionLogReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LogCountCompletedEventHandler(ByVal sender As Object, ByVal e As LogCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAreaReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetAreaReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLifeCycleDataReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetLifeCycleDataReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetInspPrgStatusInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInspPrgStatusInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSelectTblInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSelectTblInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAreaTblInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAreaTblInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSystemAuditInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemAuditInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSystemAuditReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemAuditReportListCompletedEventArgs)

''' <summary>
''' SendEMail and QDMEMail both spell EMail with a capital M, unlike the SendEmail-prefixed
''' delegates elsewhere. VB treats identifiers case-insensitively, so SendEmail would resolve to
''' this same type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEMailCompletedEventHandler(ByVal sender As Object, ByVal e As SendEMailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub QDMEMailCompletedEventHandler(ByVal sender As Object, ByVal e As QDMEMailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataIntegritySPReportDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataIntegritySPReportDetailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataIntegrityReportDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataIntegrityReportDetailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetIDataReportPartDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetIDataReportPartDetailsCompletedEventArgs)

''' <summary>
''' The ConfigActive, ConfigSetup and ConfigGroup families each declare set, delete, update and list
''' delegates. ConfigActive adds SelectedConfigLevelActive, and ConfigSetup adds ImportConfigSetup,
''' so the three families are not perfectly parallel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetConfigActiveCompletedEventHandler(ByVal sender As Object, ByVal e As SetConfigActiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteConfigActiveCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteConfigActiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateConfigActiveCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateConfigActiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigActiveListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigActiveListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SelectedConfigLevelActiveCompletedEventHandler(ByVal sender As Object, ByVal e As SelectedConfigLevelActiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As SetConfigSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteConfigSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateConfigSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigSetupListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ImportConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As ImportConfigSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetConfigGroupCompletedEventHandler(ByVal sender As Object, ByVal e As SetConfigGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteConfigGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteConfigGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateConfigGroupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateConfigGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigGroupListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigKeyValueCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigKeyValueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigKeyDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigKeyDescriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDBVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetDBVersionCompletedEventArgs)

''' <summary>
''' The CustomDataSet family runs set, get, list, get-by-ID, get-record, update and delete, giving
''' seven delegate types. The later IsCustomDataSet stands apart from this block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UploadTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As UploadTemplateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetRecordByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetRecordByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomDataSetCompletedEventArgs)

''' <summary>
''' SetDataEntry and SetDataEntryByRecord are separate types. Code supporting both entry paths needs
''' a handler for each, or one handler whose e is declared As Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDataEntryCompletedEventHandler(ByVal sender As Object, ByVal e As SetDataEntryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDataEntryByRecordCompletedEventHandler(ByVal sender As Object, ByVal e As SetDataEntryByRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPreviousMeasureActualsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousMeasureActualsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataEntryPortalCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataEntryPortalCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifySequenceCompletedEventHandler(ByVal sender As Object, ByVal e As VerifySequenceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub NewSequenceCompletedEventHandler(ByVal sender As Object, ByVal e As NewSequenceCompletedEventArgs)

''' <summary>
''' The role and menu delegates from here through UpdateRoleName each take their own args class.
''' VerifyRoleName and UpdateRoleName carry no shared contract beyond the common signature shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTelvinoRolesAndUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetTelvinoRolesAndUsersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTelvinoRolesByLevelIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTelvinoRolesByLevelIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAllChildMenuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllChildMenuRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetChildMenuToRolesCompletedEventHandler(ByVal sender As Object, ByVal e As SetChildMenuToRolesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetNewRoleCompletedEventHandler(ByVal sender As Object, ByVal e As SetNewRoleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyRoleNameCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyRoleNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateRoleIdDcsAccessCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateRoleIdDcsAccessCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGroupAndLevelIdsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupAndLevelIdsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateRoleNameCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateRoleNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomReportListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As AddCustomReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetStagingBinCreationCompletedEventHandler(ByVal sender As Object, ByVal e As SetStagingBinCreationCompletedEventArgs)

''' <summary>
''' SetQDMMessages here and SetQDMMessage further down differ only by a trailing s. They are
''' different types, so attaching a handler to the wrong one produces a type mismatch at compile
''' time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetQDMMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As SetQDMMessagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub BinCreationCompletedEventHandler(ByVal sender As Object, ByVal e As BinCreationCompletedEventArgs)

''' <summary>
''' The Servers delegates (set, update, delete entry, and three list variants) are independent.
''' ServersList, LogServersList and ServersListAll each need their own handler type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As SetServersEntryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateServersEntryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteServersEntryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServersListCompletedEventHandler(ByVal sender As Object, ByVal e As ServersListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LogServersListCompletedEventHandler(ByVal sender As Object, ByVal e As LogServersListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServersListAllCompletedEventHandler(ByVal sender As Object, ByVal e As ServersListAllCompletedEventArgs)

''' <summary>
''' GetTableName, GetColumnName and GetXmlData are declared in sequence but share nothing at the
''' type level. A caller chaining them must start each call from the previous handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTableNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetTableNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetColumnNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetColumnNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetXmlDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetXmlDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupRecordWithRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupRecordWithRangeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportListWithRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportListWithRangeCompletedEventArgs)

''' <summary>
''' The QDMMessage family (list, by form key, set, by message ID, delete by message ID, update) has
''' six distinct types. GetQDMMessageByIDs appears later and is separate from GetQDMMessageByMessID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageByFormKeyCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageByFormKeyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetQDMMessageCompletedEventHandler(ByVal sender As Object, ByVal e As SetQDMMessageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageByMessIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageByMessIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteQDMMessageByMessIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteQDMMessageByMessIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateQDMMessageCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateQDMMessageCompletedEventArgs)

''' <summary>
''' GetChartData, GetRealChartData, GetApLogSessionChartData and the later GetChartDataByType are
''' four separate delegate types. A chart handler written for one does not bind to the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetChartDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetChartDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRealChartDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetRealChartDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApLogSessionChartDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetApLogSessionChartDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJSNSCountByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetJSNSCountByDataSetIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub QDMImportDataServiceCompletedEventHandler(ByVal sender As Object, ByVal e As QDMImportDataServiceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageByIDsCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageByIDsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMenuMessageByIDsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMenuMessageByIDsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBussinesRecordPermanentlyCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBussinesRecordPermanentlyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetStationMessageEMailCompletedEventHandler(ByVal sender As Object, ByVal e As SetStationMessageEMailCompletedEventArgs)

''' <summary>
''' AuthenticatedUserLogin and AuthenticatedEncodedUserLogin are separate types. A client that
''' supports both login paths must handle each completion separately, or with a handler whose e
''' parameter is widened.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AuthenticatedUserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticatedUserLoginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AuthenticatedEncodedUserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticatedEncodedUserLoginCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetChartDataByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetChartDataByTypeCompletedEventArgs)

''' <summary>
''' ServerGroupList, ServerGroupAllocatedList, ServerGroupSetup and DeleteGroupServersEntry form a
''' run. The last one reverses the word order, so a search by the ServerGroup prefix alone misses
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServerGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As ServerGroupListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServerGroupAllocatedListCompletedEventHandler(ByVal sender As Object, ByVal e As ServerGroupAllocatedListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServerGroupSetupCompletedEventHandler(ByVal sender As Object, ByVal e As ServerGroupSetupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGroupServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupServersEntryCompletedEventArgs)

''' <summary>
''' The ActiveUserSessions run (set, stop, update, list, delete) and GetUserSessionsData share the
''' word Session. StopActiveUserSession is singular while the others are plural, and each spelling
''' is its own identifier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetActiveUserSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As SetActiveUserSessionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub StopActiveUserSessionCompletedEventHandler(ByVal sender As Object, ByVal e As StopActiveUserSessionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateActiveUserSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateActiveUserSessionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveUserSessionsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveUserSessionsListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteActiveUserSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteActiveUserSessionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSessionsDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSessionsDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCDataSetReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCDataSetReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetSSReportCompletedEventHandler(ByVal sender As Object, ByVal e As SetSSReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub HLCSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As HLCSummaryReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendGroupEmailMsgCompletedEventHandler(ByVal sender As Object, ByVal e As SendGroupEmailMsgCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetStationMessageEMailXmlFormatCompletedEventHandler(ByVal sender As Object, ByVal e As SetStationMessageEMailXmlFormatCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsNewDataAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As IsNewDataAvailableCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetErrorCodeCompletedEventHandler(ByVal sender As Object, ByVal e As SetErrorCodeCompletedEventArgs)

''' <summary>
''' GeErrorCodeListByGroupID is written without a t after Ge. That exact identifier is what the args
''' class and any event must reference, so a search for GetErrorCode will not find it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GeErrorCodeListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GeErrorCodeListByGroupIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub OnDemandHLCCompletedEventHandler(ByVal sender As Object, ByVal e As OnDemandHLCCompletedEventArgs)

''' <summary>
''' GetHLLevel1Report here and GetHLLevel2Report and GetHLLevel3Report later form a numbered series.
''' Each is a separate type with its own args class, so adding another level means adding both a new
''' delegate and a new args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLLevel1ReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLLevel1ReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchByListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchByListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupRecordForDirectLoadCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupRecordForDirectLoadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLanguageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLanguageListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserLanguageCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserLanguageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDcsTokenCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDcsTokenCompletedEventArgs)

''' <summary>
''' EncodeBase64 and DecodeBase64 are declared as a pair. Their handlers still take different args
''' classes, so one method can handle both only through a widened e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub EncodeBase64CompletedEventHandler(ByVal sender As Object, ByVal e As EncodeBase64CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DecodeBase64CompletedEventHandler(ByVal sender As Object, ByVal e As DecodeBase64CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDummyTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As SetDummyTemplateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventRecordCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventRecordListCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventRecordListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEventTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventTypesCompletedEventArgs)

''' <summary>
''' SendBatchEmailDataSetFail parallels SendBatchSMSDataSetFail declared earlier. The two are
''' unrelated types despite the matching stems.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendBatchEmailDataSetFailCompletedEventHandler(ByVal sender As Object, ByVal e As SendBatchEmailDataSetFailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBuRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ResetPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ResetPasswordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportGenericstringCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportGenericstringCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchDataSetupViewRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchDataSetupViewRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserBusinessUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserBusinessUnitsCompletedEventArgs)

''' <summary>
''' The nominal information run (get, update feature, update measure, add) has four types. Together
''' with DeleteNominalForDataset near the top, that makes five nominal-related delegates scattered
''' through the file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetNominalInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateFeatureNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFeatureNominalInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMeasureNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMeasureNominalInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As AddNominalInformationCompletedEventArgs)

''' <summary>
''' The ManageData run (setup list, tracefields list, values list, delete value, update actual
''' value, count) has six types. Each handler receives only what its own args class declares.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataSetupListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataTracefieldsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataTracefieldsListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataValuesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataValuesListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteManageDataValueByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteManageDataValueByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateManageActualValueCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateManageActualValueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTracefieldsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTracefieldsCompletedEventArgs)

''' <summary>
''' CopyTemplates and CopyData are separate types. A workflow that copies templates and then data
''' must start the second call from the first one's handler if it needs that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CopyTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As CopyTemplatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CopyDataCompletedEventHandler(ByVal sender As Object, ByVal e As CopyDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDashboardReportInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetDashboardReportInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetReportTypeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDashboardReportParametersCompletedEventHandler(ByVal sender As Object, ByVal e As SetDashboardReportParametersCompletedEventArgs)

''' <summary>
''' The Customer, Company, StatusGroup, Machine, Building, Line and Job runs below follow a list,
''' insert, update, delete pattern. Activate members appear in some runs but not others, and the
''' Company and Customer activate delegates are declared far above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCustomerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCustomerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCompanyListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCompanyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCompanyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCompanyRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCompanyRecordCompletedEventArgs)

''' <summary>
''' GetBussinesList is distinct from GetBussinesListByGroupID at the top of the file. The Insert,
''' Update and Delete Bussines delegates appear later, again separate from
''' DeleteBussinesRecordPermanently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBussinesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBussinesListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetStatusGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusGroupListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertStatusGroupInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertStatusGroupInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateStatusGroupInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateStatusGroupInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteStatusGroupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteStatusGroupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateStatusGroupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateStatusGroupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMachineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMachineInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMachineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMachineInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMachineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMachineRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateMachineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateMachineRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeviceInspectionWorkOrderListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceInspectionWorkOrderListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDatasetStateCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatasetStateCompletedEventArgs)

''' <summary>
''' GetMcMcStateByMachineId repeats Mc and ends in Id. Its args class name must be matched exactly,
''' and because VB ignores case, a new GetMcMcStateByMachineID would collide with this declaration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcMcStateByMachineIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcMcStateByMachineIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBuildingListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBuildingListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertInspectionWorkOrderCompletedEventHandler(ByVal sender As Object, ByVal e As InsertInspectionWorkOrderCompletedEventArgs)

''' <summary>
''' HasDuplicateRecord returns its answer through its args class like every other delegate here. The
''' Sub signature gives the handler no return path back to the raiser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub HasDuplicateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As HasDuplicateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStatusListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertBuildingInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertBuildingInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateBuildingInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBuildingInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBuildingRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBuildingRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateBuildingRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateBuildingRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLineListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertLineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertLineInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateLineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLineInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteLineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteLineRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateLineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateLineRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobListCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertJobInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertJobInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateJobInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateJobInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteJobRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateJobRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateJobRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertBussinesInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertBussinesInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateBussinesInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBussinesInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBussinesRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBussinesRecordCompletedEventArgs)

''' <summary>
''' GetCurrentUserWindowsLoginValidation is a standalone type. Any validation outcome is available
''' only from GetCurrentUserWindowsLoginValidationCompletedEventArgs, not from the signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCurrentUserWindowsLoginValidationCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentUserWindowsLoginValidationCompletedEventArgs)

''' <summary>
''' The autopublish delegates from here through InvokeAutopublishReport each have their own args
''' class. GetAutopublishReportInfo, VerifyAutopublishReportInfo and GetAutopublishReportByApID,
''' declared elsewhere, are separate again.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDatasetFilterQueryInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatasetFilterQueryInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTypeOfReportInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTypeOfReportInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTriggerParameterInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTriggerParameterInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetOutputParameterInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutputParameterInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetAutopublishReportCompletedEventHandler(ByVal sender As Object, ByVal e As SetAutopublishReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateAutopublishReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAutopublishReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteAutopublishReportInformationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAutopublishReportInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateAutopublishReportInformationCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateAutopublishReportInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyLinkRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyLinkRecordsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteIndependentRecordsByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteIndependentRecordsByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InvokeAutopublishReportCompletedEventHandler(ByVal sender As Object, ByVal e As InvokeAutopublishReportCompletedEventArgs)

''' <summary>
''' Three similar update-permission delegates exist: UpdateDataSourcePermRecord and
''' SpUpdateDataSourcePermRecord here, and UpdateDataSourcePermForDataSource earlier. They differ by
''' prefix or suffix only and must not be swapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertUserDataSourcePermRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserDataSourcePermRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDataSourcePermRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataSourcePermRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SpUpdateDataSourcePermRecordCompletedEventHandler(ByVal sender As Object, ByVal e As SpUpdateDataSourcePermRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteUserIdsDSPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserIdsDSPermissionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserDataSourceListByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserDataSourceListByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceAccessPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceAccessPermissionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEarliestLatestDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEarliestLatestDatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSampleDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSampleDatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGenericIDwithValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetGenericIDwithValuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLastNReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastNReportTypeCompletedEventArgs)

''' <summary>
''' AddFavorites and DeleteFavorites pair with the two favorites list delegates below, including the
''' TopN variant. Each of the four delegates is its own type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddFavoritesCompletedEventHandler(ByVal sender As Object, ByVal e As AddFavoritesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteFavoritesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFavoritesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ChangeEmailAlertCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeEmailAlertCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLLevel2ReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLLevel2ReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLLevel3ReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLLevel3ReportCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetFavoritesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetFavoritesListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetFavoritesListTopNCompletedEventHandler(ByVal sender As Object, ByVal e As GetFavoritesListTopNCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManagementReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagementReportListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManagementReportListByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagementReportListByIDCompletedEventArgs)

''' <summary>
''' GetHighLevelReportWithPistPpPpk keeps its stem exactly as written. The args class repeats it
''' character for character, and VB matches it only by that identifier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHighLevelReportWithPistPpPpkCompletedEventHandler(ByVal sender As Object, ByVal e As GetHighLevelReportWithPistPpPpkCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLevelOneInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetLevelOneInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLevelOneInformationByConfigIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetLevelOneInformationByConfigIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCStatisticsCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCStatisticsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCDataSourcedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCDataSourcedropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCLevel1DataSourcedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCLevel1DataSourcedropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertLevelOneInformationCompletedEventHandler(ByVal sender As Object, ByVal e As InsertLevelOneInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertLevelTwoInformationCompletedEventHandler(ByVal sender As Object, ByVal e As InsertLevelTwoInformationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateLevelTwoInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLevelTwoInformationCompletedEventArgs)

''' <summary>
''' DeleteHLCConguration must be referenced with this exact spelling. The args class uses the same
''' stem, and a spelling such as Configuration names a different, nonexistent type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteHLCCongurationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteHLCCongurationCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigNameListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigNameListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertSetupNameCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSetupNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSetupNameListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSetupNameListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSetupNameListBySetupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSetupNameListBySetupIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub NameUpdateAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As NameUpdateAvailabilityCompletedEventArgs)

''' <summary>
''' CleanupExpDetail and StopStartStopCleanupService are independent types. Any ordering between
''' cleanup and service control has to be handled by callers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CleanupExpDetailCompletedEventHandler(ByVal sender As Object, ByVal e As CleanupExpDetailCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub StopStartStopCleanupServiceCompletedEventHandler(ByVal sender As Object, ByVal e As StopStartStopCleanupServiceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNumberOfActiveUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfActiveUsersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNumberOfActiveQdmViewerUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfActiveQdmViewerUsersCompletedEventArgs)

''' <summary>
''' The legend delegates (list, set, get, update and delete parameters) form five types.
''' GetLegendList and GetLegendListParameters are distinct, and handlers must pick the right one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLegendListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLegendListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As SetLegendListParametersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyAutopublishReportInfoCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyAutopublishReportInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetLegendListParametersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLegendListParametersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteLegendListParametersCompletedEventArgs)

''' <summary>
''' The generic-lookup run (ID by name, delete by ID, count by ID, name by ID) sits apart from
''' GetGenericIDwithValues above. Note the lowercase "with" in that earlier name, which is
''' irrelevant to VB resolution because identifiers ignore case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGenericIDByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetGenericIDByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteRecordByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteRecordByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRecordsCountByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetRecordsCountByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGenericNameByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetGenericNameByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetStatisticsValuesByUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatisticsValuesByUserIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetActivityUserCompletedEventHandler(ByVal sender As Object, ByVal e As SetActivityUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SLErrorLogfileCompletedEventHandler(ByVal sender As Object, ByVal e As SLErrorLogfileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindAvailableBusinessUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As FindAvailableBusinessUnitsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAccessibleDataSourceCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccessibleDataSourceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetDeviceInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetDeviceInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNumberOfRecordsInBetweenDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfRecordsInBetweenDatesCompletedEventArgs)

''' <summary>
''' The export delegates from here through GetExportDataCount are nine separate types.
''' GetExportDataByJob, GetExportDataFileNameByJob in the base-args run and
''' GetExportDataBatchDownLoad near the top add more, none of them interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataByJobCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataByJobCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportTemplateDataByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportTemplateDataByIDCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportXMLDataInByteCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportXMLDataInByteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFileNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataMeasureddateCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataMeasureddateCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFeaturesMeasuredCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFeaturesMeasuredCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataMeasurementsCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataMeasurementsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomMeasurementsCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomMeasurementsCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFeaturesInspecCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFeaturesInspecCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As IsCustomDataSetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProgramRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDataSetupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupViewRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupViewRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupViewChildRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupViewChildRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupViewParentRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupViewParentRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourcedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourcedropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourcedropdownFilterListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourcedropdownFilterListCompletedEventArgs)

''' <summary>
''' The device run (information list, list, insert, update, delete) mirrors the Part and Dataset
''' runs further down in shape only. Each member still needs its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeviceInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeviceListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDeviceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDeviceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDeviceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDeviceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteDeviceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDeviceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetInformationListCompletedEventArgs)

''' <summary>
''' The translator delegates (information list, update, get, find, activate/deactivate, ext
''' information) have distinct args types. ActiveDeactiveDcsTranslator covers both states with one
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTranslatorInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTranslatorInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTranslatorInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTranslatorInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTranslatorInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetTranslatorInfoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindTranslatorListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTranslatorListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActiveDeactiveDcsTranslatorCompletedEventHandler(ByVal sender As Object, ByVal e As ActiveDeactiveDcsTranslatorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTranslatorextInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetTranslatorextInformationCompletedEventArgs)

''' <summary>
''' The contact run continues with InsertContactRecord, ImportContacts and the update delegates
''' below. GetContactidRecord later uses a lowercase "id", which is irrelevant to VB resolution.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactUserInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactUserInformationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRoleIdsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoleIdsListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ReassignContactUserCompletedEventHandler(ByVal sender As Object, ByVal e As ReassignContactUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertPartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertPartRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDevicedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetDevicedropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartdropdownCompletedEventArgs)

''' <summary>
''' The dataset run (insert, update, inactivate, activate, three get variants) has seven types.
''' InActivateDatasetRecord uses InActivate, matching McStatus rather than the Wf families.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDatasetRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDatasetRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActivateDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InActivateDatasetRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateDatasetRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetRecordBySelectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetRecordBySelectionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetRecordByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetRecordByIDCompletedEventArgs)

''' <summary>
''' GetNonGdzTemplates and GetNonGdzTemplatesCompleteList are separate types despite the shared
''' prefix. A handler for the shorter list does not receive the complete-list notification.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNonGdzTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNonGdzTemplatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNonGdzTemplatesCompleteListCompletedEventHandler(ByVal sender As Object, ByVal e As GetNonGdzTemplatesCompleteListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplatedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplatedropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSupplierdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupplierdropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomerdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerdropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramdropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDatasourceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDatasourceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertTemplateRecordCompletedEventArgs)

''' <summary>
''' The four file-name delegates here have four distinct args classes. A caller choosing among file
''' kinds must attach to the specific delegate for each kind.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCvsFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetCvsFileNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPdaFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetPdaFileNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetXmlFileIntegratedXsltCompletedEventHandler(ByVal sender As Object, ByVal e As GetXmlFileIntegratedXsltCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTelvinoFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetTelvinoFileNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateSharedRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateSharedRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchTemplateRecordCompletedEventArgs)

''' <summary>
''' DeleteTemplateRecord, DeleteTemplateVerifyByAutopublish and VerifyTemplateInAP are declared
''' together but impose no order on one another. Sequencing belongs to the calling code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDataSetupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTemplateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteTemplateVerifyByAutopublishCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTemplateVerifyByAutopublishCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyTemplateInAPCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyTemplateInAPCompletedEventArgs)

''' <summary>
''' GetDataSetupUpdateRecord and UpdateDataSetupUpdateRecord, like the Contact, Template and Part
''' pairs later, repeat UpdateRecord inside both names. Each member of a pair is its own type with
''' its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDataSetupUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataSetupUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertContactRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertContactRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ImportContactsCompletedEventHandler(ByVal sender As Object, ByVal e As ImportContactsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteContactRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteContactRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateContactUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateContactUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactdropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRolesdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetRolesdropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGroupdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupdropdownCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLeveldropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetLeveldropdownCompletedEventArgs)

''' <summary>
''' InsertUserRecord and InsertUserBuPerRecord are separate operations. A flow that creates a user
''' and then its business-unit record needs both handlers, with the second call started from the
''' first handler if order matters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertUserBuPerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserBuPerRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSetupRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSearchRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSearchRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMasterMenuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterMenuRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMasterMenuRecordListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterMenuRecordListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DuplicateUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateUserRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ChangeUserPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeUserPasswordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactidRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactidRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetChildMenuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetChildMenuRecordCompletedEventArgs)

''' <summary>
''' The license and token delegates from here through GetLastUpdatedTokens are independent types.
''' LicenseHeartBeat has no built-in repetition; any periodic calling comes from elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRoleCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LicenseExpireCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseExpireCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LicenseHeartBeatCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseHeartBeatCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfTokensCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfTokensCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfTokensByGroupLevelCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfTokensByGroupLevelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfTokensUsedByGroupLevelCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfTokensUsedByGroupLevelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLastUpdatedTokensCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastUpdatedTokensCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTemplateUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTemplateUpdateRecordCompletedEventArgs)

''' <summary>
''' UpdateDocumentReocrd must be referenced with this exact spelling, since its args class repeats
''' the same stem. A handler written against a differently spelled name fails to compile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDocumentReocrdCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDocumentReocrdCompletedEventArgs)

''' <summary>
''' The Part run (update record, list by ID, update, search variants, count, inactivate, activate)
''' has nine types. GetPartSearchListRecordTopN is separate from GetPartSearchListRecord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartListByPartIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartListByPartIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdatePartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePartRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateProgramRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchListRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchListRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchListRecordTopNCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchListRecordTopNCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchListCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchListCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActivatePartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InActivatePartRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivatePartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivatePartRecordCompletedEventArgs)

''' <summary>
''' The delete delegates here, for Datasource, Program and User records, each take their own args
''' class. VerifyEligibleDeleteUser sits between them without being linked to DeleteUserRecord at
''' the type level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDatasourceRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteProgramRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEligibleDeleteUserCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEligibleDeleteUserCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserRecordCompletedEventArgs)

''' <summary>
''' DuplicateTemplateRecord parallels DuplicateUserRecord above only by name. Each binds to its own
''' args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DuplicateTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateTemplateRecordCompletedEventArgs)

''' <summary>
''' GetUserUpdateRecord, GetUserBusUnitUpdateRecord and UpdateUserRecord close the file as three
''' independent types. A form loading and saving a user needs a handler for each completion it
''' observes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserBusUnitUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserBusUnitUpdateRecordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserRecordCompletedEventArgs)

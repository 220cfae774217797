' Holds the per-instance state of TelvinoInterface, a SOAP client proxy. It inherits request
' building, transport and asynchronous-call handling from SoapHttpClientProtocol, and adds, for
' many service operations, a private SendOrPostCallback field and a public Completed event.
' SendOrPostCallback is the completion type that the base InvokeAsync accepts and posts back
' through the SynchronizationContext captured when a call starts, and each event is where
' subscribers receive that operation's outcome. Starting with GetDataSourceListByCompany, every
' callback field has a same-named Completed event later, in the same order, while the 58 fields
' ahead of it are callback-only here. Option Strict Off allows implicit narrowing and late
' binding, so a bad conversion fails at run time with InvalidCastException rather than at compile
' time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="TelvinoInterfaceSoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' A SendOrPostCallback is a Sub(state As Object) delegate, and each of these fields starts as
    ''' Nothing in a new proxy. Invoking one while it is still Nothing throws
    ''' NullReferenceException, so code that starts an asynchronous GetBusinessIdExpDate call needs
    ''' this field assigned first. Because it is Private, every partial part of TelvinoInterface can
    ''' reach it, but derived classes and outside callers cannot.
    ''' </summary>
    Private GetBusinessIdExpDateOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBussinesListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' GetSupplierListByGroupID, GetCustomerListByGroupID and GetProgramListByGroupID each have
    ''' their own slot rather than sharing one. A delegate placed in one of these fields therefore
    ''' runs only for completions routed through that field. Merging two of these fields would send
    ''' both operations' results into the same routine.
    ''' </summary>
    Private GetSupplierListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomerListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetProgramListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' When the base InvokeAsync calls the callback, the single Object argument is an
    ''' InvokeCompletedEventArgs carrying Results, Error, Cancelled and UserState. With Option
    ''' Strict Off, Results(0) can be assigned to a typed variable without CType, and conversion
    ''' happens only when the callback runs. For example, a Boolean True stored into an Integer
    ''' silently becomes -1, while a DataSet stored into a String throws InvalidCastException.
    ''' </summary>
    Private CheckCustomHlcSetupForDatasourceOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateHlcStdConfigOperationCompleted As System.Threading.SendOrPostCallback

    Private IsStdHlcIncludedOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' These are instance fields, not Shared, so each TelvinoInterface object carries its own set.
    ''' A delegate assigned on one proxy has no effect on calls made through another, and threads
    ''' using the same proxy share one set. Reassigning a field while a call is pending only affects
    ''' code that reads the field afterwards, because a delegate value read earlier is a separate,
    ''' immutable reference.
    ''' </summary>
    Private UpdateContactByGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactListByGroupOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSummaryReportTypeListOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateSummaryReportTypeOperationCompleted As System.Threading.SendOrPostCallback

    Private AddSummaryReportTypeOperationCompleted As System.Threading.SendOrPostCallback

    Private DeactivateSummaryReportTypeOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The base asynchronous machinery delivers these callbacks with SynchronizationContext.Post,
    ''' which queues the delegate instead of calling it inline. Under a Windows Forms or WPF context
    ''' it runs later on the UI thread through the message loop. With no context installed, the
    ''' default context queues it to the thread pool, so in a console or service host a callback
    ''' such as the one for GetAllBatchIDByDataSetID can run on any pool thread.
    ''' </summary>
    Private GetPrevSatelliteSessionOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAllBatchIDByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertExceptionReviewOperationCompleted As System.Threading.SendOrPostCallback

    Private GetResolutionListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetXMLDataBySQLQueryOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSearchDataSetupViewRecordNewOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManageMeasListOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' ActivateBussinesRecord, ActivateCompanyRecord, ActivateCustomerRecord, ActivateProgramRecord
    ''' and ActivateDataSetupRecord each get a distinct slot. SendOrPostCallback is a multicast
    ''' delegate, so combining two methods into one field with Delegate.Combine would run both, in
    ''' the order combined, on every completion. An exception thrown by the first would keep the
    ''' second from running.
    ''' </summary>
    Private ActivateBussinesRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateCompanyRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateCustomerRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateProgramRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteNominalForDatasetOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Large exports such as GetExportDataBatchDownLoad complete through the same one-argument
    ''' delegate as small lookups; only the contents of the InvokeCompletedEventArgs differ. Reading
    ''' Results when Error is set, or when Cancelled is True, throws instead of returning data. So a
    ''' completion routine for this slot has to test Error and Cancelled before touching Results.
    ''' </summary>
    Private GetExportDataBatchDownLoadOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDataSourcePermForDataSourceOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetDeviceDetailInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private SetDatapullSessionsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAtransLogReportOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAuxListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAuxValuesOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' SendGroupEmail, SendEmailForFileUpload, SendSMSForFileUpload and SendEmailDPFailure are
    ''' separate slots even though all of them send notifications. SendGroupEmail is also distinct
    ''' from SendGroupEmailMsg further down. Names that differ only by a suffix have to be matched
    ''' exactly, because using the neighbouring field would deliver one operation's completion to
    ''' the other's handling.
    ''' </summary>
    Private SendGroupEmailOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataByMeasXMLOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBinCreationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDPSessionFileOperationCompleted As System.Threading.SendOrPostCallback

    Private IsDatasetUsedInHlcOperationCompleted As System.Threading.SendOrPostCallback

    Private IsDatasetUsedInSummaryStatsOperationCompleted As System.Threading.SendOrPostCallback

    Private SendEmailForFileUploadOperationCompleted As System.Threading.SendOrPostCallback

    Private SendSMSForFileUploadOperationCompleted As System.Threading.SendOrPostCallback

    Private SendEmailDPFailureOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' IsPendingFiles, AddFileUpload and GetErrorCountBetweenInterval return different result
    ''' shapes through the same Object-typed argument. Nothing at compile time stops a method
    ''' written for one operation's result from being assigned to another operation's field. A
    ''' mismatch appears only as a conversion failure, or a wrong value, when that completion runs.
    ''' </summary>
    Private IsPendingFilesOperationCompleted As System.Threading.SendOrPostCallback

    Private AddFileUploadOperationCompleted As System.Threading.SendOrPostCallback

    Private GetErrorCountBetweenIntervalOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The inherited CancelAsync(userState) cancels the pending call that was started with that
    ''' userState. The canceled call still finishes through its completion path with Cancelled set
    ''' to True. A routine placed in a field such as VerifyEligibleActivateUser's or
    ''' GetLicenseNumOfTokens's must therefore handle cancellation as well as success and failure.
    ''' </summary>
    Private GetLicenseNumOfTokensOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyEligibleActivateUserOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateUserRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDeactivatedUserSetupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserSearchDeactivatedRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMeasureDataLastNOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' VerifyEncryptToken and UpdateEncryptToken are separate slots. The userState passed to
    ''' InvokeAsync comes back unchanged as UserState in the completion argument. A caller that
    ''' starts the same operation twice can tell the completions apart by the state object it
    ''' supplied, for example 1 for the first request and 2 for the second.
    ''' </summary>
    Private VerifyEncryptTokenOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateEncryptTokenOperationCompleted As System.Threading.SendOrPostCallback

    Private SetBusinessIDsOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' From GetDataSourceListByCompany onward, every callback field has a public event whose name
    ''' replaces OperationCompleted with Completed. For example,
    ''' GetDataSourceListByCompanyOperationCompleted pairs with GetDataSourceListByCompanyCompleted.
    ''' The events follow the fields in the same order, and 557 fields minus the 58 before this one
    ''' gives the 499 events declared below. Keeping that order and naming intact lets either member
    ''' of a pair be found from the other.
    ''' </summary>
    Private GetDataSourceListByCompanyOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSourceListForEmailsOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyEmailSubscriptionOperationCompleted As System.Threading.SendOrPostCallback

    Private GetEmailInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetQDMUserDetailsByUserIDOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' SetApFeatureClasification, GetApFeatureClasification, GetApFeatureClasificationByUserID and
    ''' DeleteApFeatureClasification form one entity's set, get and delete family, each with its own
    ''' slot. Calls started back to back through the same proxy are independent asynchronous
    ''' operations. A Set and a following Get can therefore complete in either order, depending on
    ''' when the server answers each.
    ''' </summary>
    Private SetApFeatureClasificationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetApFeatureClasificationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetApFeatureClasificationByUserIDOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteApFeatureClasificationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetApsetupParametersOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' UpdateTracefieldsByDataModID and IncludeTracefieldByHeaderID are separate from the
    ''' UpdateTracefields and UpdateTracefieldsBatchID fields declared elsewhere in the list. All
    ''' four are independent delegate slots that share a prefix. Locating the one for a given
    ''' operation means matching the whole name, not the first few words.
    ''' </summary>
    Private UpdateTracefieldsByDataModIDOperationCompleted As System.Threading.SendOrPostCallback

    Private IncludeTracefieldByHeaderIDOperationCompleted As System.Threading.SendOrPostCallback

    Private SetEventToDataSetOperationCompleted As System.Threading.SendOrPostCallback

    Private SetEventToPartOperationCompleted As System.Threading.SendOrPostCallback

    Private ElapsedTimeFromLastSequenceFileUploadOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetEventFlagListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartEventFlagListOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' GetSmsServiceProviderList, QDMSms, SendSMSDPFailure and SendBatchSMSDataSetFail each hold
    ''' their own callback. An instance-method delegate stores both the method and its target
    ''' object. Assigning a method of some other object to one of these fields keeps that object
    ''' reachable for as long as the proxy keeps the field set.
    ''' </summary>
    Private GetSmsServiceProviderListOperationCompleted As System.Threading.SendOrPostCallback

    Private QDMSmsOperationCompleted As System.Threading.SendOrPostCallback

    Private SendSMSDPFailureOperationCompleted As System.Threading.SendOrPostCallback

    Private SendBatchSMSDataSetFailOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The machine-status and workflow entities repeat one five-operation shape: a Get...List, a
    ''' Delete, an InActivate or InActive, an Update and a Set. The shape covers McStatus, WfStage,
    ''' WfOperations and WfMaster, giving 20 fields from here through SetWfMaster. Each has its own
    ''' slot, so completions for DeleteWfStage and InActiveWfStage, for example, never reach each
    ''' other's routine.
    ''' </summary>
    Private GetMcStatusListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteMcStatusOperationCompleted As System.Threading.SendOrPostCallback

    Private InActivateMcStatusOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateMcStatusOperationCompleted As System.Threading.SendOrPostCallback

    Private SetMcStatusOperationCompleted As System.Threading.SendOrPostCallback

    Private GetWfStageListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteWfStageOperationCompleted As System.Threading.SendOrPostCallback

    Private InActiveWfStageOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateWfStageOperationCompleted As System.Threading.SendOrPostCallback

    Private SetWfStageOperationCompleted As System.Threading.SendOrPostCallback

    Private GetWfOperationsListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteWfOperationsOperationCompleted As System.Threading.SendOrPostCallback

    Private InActiveWfOperationsOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateWfOperationsOperationCompleted As System.Threading.SendOrPostCallback

    Private SetWfOperationsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetWfMasterListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteWfMasterOperationCompleted As System.Threading.SendOrPostCallback

    Private InActiveWfMasterOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateWfMasterOperationCompleted As System.Threading.SendOrPostCallback

    Private SetWfMasterOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Machine tools have six slots, GetMcToolInformationList, GetMcToolList and then insert,
    ''' update, delete and deactivate record. Operators have five, GetMcOperatorList through
    ''' DeactiveateMcOperatorRecord. Together these make 11 consecutive fields. The names are used
    ''' exactly as declared wherever these fields are referenced.
    ''' </summary>
    Private GetMcToolInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMcToolListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeactiveateMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMcOperatorListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeactiveateMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetOperatorInfoFromUserIDOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Before invoking one of these delegates, copy the field into a local and test the local for
    ''' Nothing. Delegates are immutable, so the local keeps the value that was read. Another thread
    ''' resetting the field between the test and the call then cannot cause a
    ''' NullReferenceException, which can happen when the field is tested and invoked directly.
    ''' </summary>
    Private GetMachineListbyLineOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineStateIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBatchIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetJobNameAndBatchIDByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineStatusReportListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetStateLevelsListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertSatelliteStationOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateSatelliteStationEndTimeOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBatchListWithJobDetailsByJobNameOperationCompleted As System.Threading.SendOrPostCallback

    Private SetBatchOperationCompleted As System.Threading.SendOrPostCallback

    Private GetActiveMachineListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetActiveMcStateListByMachineIDOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' When a callback is posted from a UI context it executes on the UI thread. Long work inside
    ''' the routine for GetJobInspections, GetJobExceptions or GetPartDashBoardStatus therefore
    ''' blocks that thread until it returns. Only the completion runs there; the network wait
    ''' happens elsewhere, so the cost lies in what the routine itself does.
    ''' </summary>
    Private GetJobInspectionsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineFromDatasetOperationCompleted As System.Threading.SendOrPostCallback

    Private GetJobExceptionsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartDashBoardStatusOperationCompleted As System.Threading.SendOrPostCallback

    Private GetActiveSatelliteStationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAutopublishReportByApIDOperationCompleted As System.Threading.SendOrPostCallback

    Private ResolveMachineExceptionOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertResolutionOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertMachineStateOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSatelliteStationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomersListByJobIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetWorkOrderForDatasetOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' When a call fails, Error in the completion argument holds the exception. A SOAP fault
    ''' returned by the service arrives as a SoapException, while an HTTP or connection failure
    ''' arrives as a WebException. A completion routine for WorkOrderSubmitList or
    ''' CreateBatchIdAndWorkOrder can therefore tell a server-side rejection from a transport
    ''' problem by the exception's type.
    ''' </summary>
    Private WorkOrderSubmitListOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateSatelliteStationTimeOperationCompleted As System.Threading.SendOrPostCallback

    Private CreateBatchIdAndWorkOrderOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyBatchNameByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetJobIDByJobNameOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateTracefieldsBatchIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBatchNameByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBatchIDByNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetWorkOrderSubmitForDatasetOperationCompleted As System.Threading.SendOrPostCallback

    Private IsSatelliteAlreadyRunningOperationCompleted As System.Threading.SendOrPostCallback

    Private GetJobHistoryOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' GetSummaryStatistics, the three SummaryDashboardSetup operations and
    ''' GetSummaryStatsReportXml each have a separate slot, as do the machine utilization and
    ''' machine shop dashboard operations that follow. An insert and a list started through the same
    ''' proxy without waiting are two independent asynchronous calls. The list can therefore
    ''' complete before, or reflect the state before, the insert.
    ''' </summary>
    Private GetSummaryStatisticsOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertSummaryDashboardSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateSummaryDashboardSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSummaryDashboardSetupListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSummaryStatsReportXmlOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineUtilizationXmlOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineShopDashboardInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExceptionDashboardOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineShopReportListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNoOfMachinesByLineOperationCompleted As System.Threading.SendOrPostCallback

    Private SkipExceptionOperationCompleted As System.Threading.SendOrPostCallback

    Private GetServerTimeOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBatchListOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyWfOperationNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineListWithBuildingAndLineNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMcStatusListByStateGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' GetDataSourceListByDSName is one of several data-source list slots;
    ''' GetDataSourceListByCompany, GetDataSourceListForEmails and GetDataSourcedropdown are the
    ''' others. Each operation's completion reaches only the routine placed in its own field. One
    ''' routine can serve several of them only if it checks which kind of result it has received,
    ''' because the argument type alone does not say.
    ''' </summary>
    Private GetDataSourceListByDSNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetResolutionTypeListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataFileNameByJobOperationCompleted As System.Threading.SendOrPostCallback

    Private GetEmailActivityListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactEmailListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetEmailModuleListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineStateByMachineIDOperationCompleted As System.Threading.SendOrPostCallback

    Private CheckTemplateUserPermissionOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyUserLevelAccessOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The activity, session-log and audit report operations, from GetSummaryStatsReportTypeList
    ''' through GetSystemAuditReportList, each keep a distinct slot. Report results can be large,
    ''' yet they travel in the same InvokeCompletedEventArgs as small results. Only Results differs,
    ''' and Error and Cancelled still have to be checked first.
    ''' </summary>
    Private GetSummaryStatsReportTypeListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserListFromActivityOperationCompleted As System.Threading.SendOrPostCallback

    Private GetActivityListInXmlReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserActivityReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserKeyActivityReportOperationCompleted As System.Threading.SendOrPostCallback

    Private AutoPublishSessionLogReportOperationCompleted As System.Threading.SendOrPostCallback

    Private DCSATransSessionLogReportOperationCompleted As System.Threading.SendOrPostCallback

    Private LogCountOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAreaReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLifeCycleDataReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetInspPrgStatusInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSelectTblInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAreaTblInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSystemAuditInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSystemAuditReportListOperationCompleted As System.Threading.SendOrPostCallback

    Private SendEMailOperationCompleted As System.Threading.SendOrPostCallback

    Private QDMEMailOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataIntegritySPReportDetailsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataIntegrityReportDetailsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetIDataReportPartDetailsOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Configuration entities repeat a set, delete, update and list shape for ConfigActive,
    ''' ConfigSetup and ConfigGroup. SelectedConfigLevelActive sits inside the active group, and
    ''' ImportConfigSetup inside the setup group. GetConfigKeyValue, GetConfigKeyDescription and
    ''' GetDBVersion follow as separate single-value lookups, each with its own slot.
    ''' </summary>
    Private SetConfigActiveOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteConfigActiveOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateConfigActiveOperationCompleted As System.Threading.SendOrPostCallback

    Private GetConfigActiveListOperationCompleted As System.Threading.SendOrPostCallback

    Private SelectedConfigLevelActiveOperationCompleted As System.Threading.SendOrPostCallback

    Private SetConfigSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteConfigSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateConfigSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private GetConfigSetupListOperationCompleted As System.Threading.SendOrPostCallback

    Private ImportConfigSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private SetConfigGroupOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteConfigGroupOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateConfigGroupOperationCompleted As System.Threading.SendOrPostCallback

    Private GetConfigGroupListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetConfigKeyValueOperationCompleted As System.Threading.SendOrPostCallback

    Private GetConfigKeyDescriptionOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDBVersionOperationCompleted As System.Threading.SendOrPostCallback

    Private UploadTemplateOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' SetCustomDataSet through DeleteCustomDataSet cover seven custom data-set operations, then
    ''' SetDataEntry, SetDataEntryByRecord, GetPreviousMeasureActuals and GetDataEntryPortal cover
    ''' data entry. Each has its own slot, so a delegate assigned for SetDataEntry does not fire for
    ''' SetDataEntryByRecord. Their completions can arrive in any order relative to one another.
    ''' </summary>
    Private SetCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomDataSetListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomDataSetRecordByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomDataSetRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback

    Private SetDataEntryOperationCompleted As System.Threading.SendOrPostCallback

    Private SetDataEntryByRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPreviousMeasureActualsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataEntryPortalOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifySequenceOperationCompleted As System.Threading.SendOrPostCallback

    Private NewSequenceOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The role and menu operations, from GetTelvinoRolesAndUsers through UpdateRoleName, are
    ''' followed by the custom report operations. Each holds a delegate whose target object stays
    ''' reachable while the proxy keeps the field set. A long-lived proxy holding methods of
    ''' short-lived forms keeps those forms in memory until the field is cleared or the proxy itself
    ''' becomes unreachable.
    ''' </summary>
    Private GetTelvinoRolesAndUsersOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTelvinoRolesByLevelIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAllChildMenuRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private SetChildMenuToRolesOperationCompleted As System.Threading.SendOrPostCallback

    Private SetNewRoleOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyRoleNameOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateRoleIdDcsAccessOperationCompleted As System.Threading.SendOrPostCallback

    Private GetGroupAndLevelIdsOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateRoleNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomReportListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteCustomReportOperationCompleted As System.Threading.SendOrPostCallback

    Private AddCustomReportOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateCustomReportOperationCompleted As System.Threading.SendOrPostCallback

    Private SetStagingBinCreationOperationCompleted As System.Threading.SendOrPostCallback

    Private SetQDMMessagesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetQDMMessagesOperationCompleted As System.Threading.SendOrPostCallback

    Private BinCreationOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' SetServersEntry, UpdateServersEntry and DeleteServersEntry are followed by three list
    ''' operations: ServersList, LogServersList and ServersListAll. These three have similar names
    ''' but separate slots, so a routine written for one list's result is not automatically used for
    ''' another's.
    ''' </summary>
    Private SetServersEntryOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateServersEntryOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteServersEntryOperationCompleted As System.Threading.SendOrPostCallback

    Private ServersListOperationCompleted As System.Threading.SendOrPostCallback

    Private LogServersListOperationCompleted As System.Threading.SendOrPostCallback

    Private ServersListAllOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTableNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetColumnNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetXmlDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupRecordWithRangeOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAutopublishReportListWithRangeOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The QDM message operations GetQDMMessageList, GetQDMMessageByFormKey, SetQDMMessage,
    ''' GetQDMMessageByMessID, DeleteQDMMessageByMessID and UpdateQDMMessage are separate from
    ''' GetQDMMessages and SetQDMMessages above, and from GetQDMMessageByIDs below. Singular and
    ''' plural forms name different fields, and a completion goes only to the field matching the
    ''' exact operation.
    ''' </summary>
    Private GetQDMMessageListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetQDMMessageByFormKeyOperationCompleted As System.Threading.SendOrPostCallback

    Private SetQDMMessageOperationCompleted As System.Threading.SendOrPostCallback

    Private GetQDMMessageByMessIDOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteQDMMessageByMessIDOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateQDMMessageOperationCompleted As System.Threading.SendOrPostCallback

    Private GetChartDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetRealChartDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetApLogSessionChartDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetJSNSCountByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback

    Private QDMImportDataServiceOperationCompleted As System.Threading.SendOrPostCallback

    Private GetQDMMessageByIDsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMenuMessageByIDsOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteBussinesRecordPermanentlyOperationCompleted As System.Threading.SendOrPostCallback

    Private SetStationMessageEMailOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' AuthenticatedUserLogin and AuthenticatedEncodedUserLogin have separate slots, as do the
    ''' server-group operations and the active-session operations that follow. Completions are
    ''' delivered through the context captured when each call started. A login started on a UI
    ''' thread therefore completes on that UI thread, even if a session call started from a pool
    ''' thread completes elsewhere.
    ''' </summary>
    Private AuthenticatedUserLoginOperationCompleted As System.Threading.SendOrPostCallback

    Private AuthenticatedEncodedUserLoginOperationCompleted As System.Threading.SendOrPostCallback

    Private GetChartDataByTypeOperationCompleted As System.Threading.SendOrPostCallback

    Private ServerGroupListOperationCompleted As System.Threading.SendOrPostCallback

    Private ServerGroupAllocatedListOperationCompleted As System.Threading.SendOrPostCallback

    Private ServerGroupSetupOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteGroupServersEntryOperationCompleted As System.Threading.SendOrPostCallback

    Private SetActiveUserSessionsOperationCompleted As System.Threading.SendOrPostCallback

    Private StopActiveUserSessionOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateActiveUserSessionsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetActiveUserSessionsListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteActiveUserSessionsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserSessionsDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLCDataSetReportOperationCompleted As System.Threading.SendOrPostCallback

    Private SetSSReportOperationCompleted As System.Threading.SendOrPostCallback

    Private HLCSummaryReportOperationCompleted As System.Threading.SendOrPostCallback

    Private SendGroupEmailMsgOperationCompleted As System.Threading.SendOrPostCallback

    Private SetStationMessageEMailXmlFormatOperationCompleted As System.Threading.SendOrPostCallback

    Private IsNewDataAvailableOperationCompleted As System.Threading.SendOrPostCallback

    Private SetErrorCodeOperationCompleted As System.Threading.SendOrPostCallback

    Private GeErrorCodeListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback

    Private OnDemandHLCOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLLevel1ReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSearchByListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupRecordForDirectLoadOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLanguageListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserLanguageOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDcsTokenOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' EncodeBase64 and DecodeBase64 are service operations with their own slots, like any other.
    ''' Their results come back as the Object argument's Results after a network round trip, not
    ''' from local computation. The completion routine therefore faces the same Error and Cancelled
    ''' checks as every other operation.
    ''' </summary>
    Private EncodeBase64OperationCompleted As System.Threading.SendOrPostCallback

    Private DecodeBase64OperationCompleted As System.Threading.SendOrPostCallback

    Private SetDummyTemplateOperationCompleted As System.Threading.SendOrPostCallback

    Private SetEventRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private SetEventRecordListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetEventTypesOperationCompleted As System.Threading.SendOrPostCallback

    Private SendBatchEmailDataSetFailOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteBuRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ResetPasswordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportGenericstringOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSearchDataSetupViewRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserBusinessUnitsOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The nominal-information operations and the manage-data operations, from
    ''' GetManageDataSetupList through GetManageDataCount, each have a distinct slot.
    ''' DeleteManageDataValueByID and UpdateManageActualValue both change data. If they are started
    ''' without waiting, their completions report outcomes in whatever order the server finishes
    ''' them.
    ''' </summary>
    Private GetNominalInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateFeatureNominalInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateMeasureNominalInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private AddNominalInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManageDataSetupListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManageDataTracefieldsListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManageDataValuesListOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteManageDataValueByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateManageActualValueOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManageDataCountOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateTracefieldsOperationCompleted As System.Threading.SendOrPostCallback

    Private CopyTemplatesOperationCompleted As System.Threading.SendOrPostCallback

    Private CopyDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDashboardReportInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private GetReportTypeOperationCompleted As System.Threading.SendOrPostCallback

    Private SetDashboardReportParametersOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Customers, companies, status groups, machines, buildings, lines and jobs repeat list,
    ''' insert, update and delete shapes, and some add an Activate operation. GetCustomersList here
    ''' is distinct from GetCustomersListByJobID declared earlier. A suffix such as ByJobID marks a
    ''' different field and a different operation.
    ''' </summary>
    Private GetCustomersListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertCustomerOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateCustomerOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteCustomerRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCompanyListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertCompanyOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateCompanyOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteCompanyRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBussinesListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetStatusGroupListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertStatusGroupInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateStatusGroupInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteStatusGroupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateStatusGroupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertMachineInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateMachineInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteMachineRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateMachineRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDeviceInspectionWorkOrderListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDatasetStateOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMcMcStateByMachineIdOperationCompleted As System.Threading.SendOrPostCallback

    Private GetBuildingListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertInspectionWorkOrderOperationCompleted As System.Threading.SendOrPostCallback

    Private HasDuplicateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMachineStatusListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertBuildingInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateBuildingInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteBuildingRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateBuildingRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLineListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertLineInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateLineInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteLineRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateLineRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetJobListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertJobInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateJobInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteJobRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateJobRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertBussinesInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateBussinesInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteBussinesRecordOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' GetCurrentUserWindowsLoginValidation is followed by the autopublish report parameter lookups
    ''' and the autopublish set, update, delete, activate, verify, list and invoke operations.
    ''' InvokeAutopublishReport and GetAutopublishReportList are separate slots, so a completion for
    ''' starting a report never reaches the routine that expects a report list.
    ''' </summary>
    Private GetCurrentUserWindowsLoginValidationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDatasetFilterQueryInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTypeOfReportInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTriggerParameterInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetOutputParameterInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private SetAutopublishReportOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateAutopublishReportOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteAutopublishReportInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateAutopublishReportInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyLinkRecordsOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteIndependentRecordsByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAutopublishReportListOperationCompleted As System.Threading.SendOrPostCallback

    Private InvokeAutopublishReportOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The data-source permission operations, from InsertUserDataSourcePermRecord through
    ''' GetDataSourceAccessPermission, keep separate slots. UpdateDataSourcePermRecord and
    ''' SpUpdateDataSourcePermRecord differ only by a prefix. Each is still its own field, and so is
    ''' UpdateDataSourcePermForDataSource declared earlier.
    ''' </summary>
    Private InsertUserDataSourcePermRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDataSourcePermRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private SpUpdateDataSourcePermRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteUserIdsDSPermissionOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserDataSourceListByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSourceAccessPermissionOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' GetEarliestLatestDates through the HLC configuration operations each have one slot. The
    ''' high-level report lookups GetHLLevel1Report, GetHLLevel2Report and GetHLLevel3Report are
    ''' spread across the list rather than placed together. Their fields are found by full name, not
    ''' by position.
    ''' </summary>
    Private GetEarliestLatestDatesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSampleDatesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetGenericIDwithValuesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLastNReportTypeOperationCompleted As System.Threading.SendOrPostCallback

    Private AddFavoritesOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteFavoritesOperationCompleted As System.Threading.SendOrPostCallback

    Private ChangeEmailAlertOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLLevel2ReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLLevel3ReportOperationCompleted As System.Threading.SendOrPostCallback

    Private GetFavoritesListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetFavoritesListTopNOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManagementReportListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetManagementReportListByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHighLevelReportWithPistPpPpkOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLevelOneInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLevelOneInformationByConfigIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLCStatisticsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLCDataSourcedropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetHLCLevel1DataSourcedropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertLevelOneInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertLevelTwoInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateLevelTwoInformationOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteHLCCongurationOperationCompleted As System.Threading.SendOrPostCallback

    Private GetConfigNameListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertSetupNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSetupNameListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSetupNameListBySetupIDOperationCompleted As System.Threading.SendOrPostCallback

    Private NameUpdateAvailabilityOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' CleanupExpDetail and StopStartStopCleanupService, the active-user counts, the legend
    ''' operations and the generic lookups by ID or name each keep a separate slot.
    ''' GetGenericIDByName and GetGenericNameByID look up in opposite directions and have distinct
    ''' fields. Their results have different shapes, so a routine for one does not suit the other.
    ''' </summary>
    Private CleanupExpDetailOperationCompleted As System.Threading.SendOrPostCallback

    Private StopStartStopCleanupServiceOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNumberOfActiveUsersOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNumberOfActiveQdmViewerUsersOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLegendListOperationCompleted As System.Threading.SendOrPostCallback

    Private SetLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAutopublishReportInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyAutopublishReportInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback

    Private GetGenericIDByNameOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteRecordByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetRecordsCountByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetGenericNameByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetStatisticsValuesByUserIDOperationCompleted As System.Threading.SendOrPostCallback

    Private SetActivityUserOperationCompleted As System.Threading.SendOrPostCallback

    Private SLErrorLogfileOperationCompleted As System.Threading.SendOrPostCallback

    Private FindAvailableBusinessUnitsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetAccessibleDataSourceOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Part and device information lists are followed by the export operations, from GetExportData
    ''' through GetExportDataCount. GetExportDataFileName here differs from
    ''' GetExportDataFileNameByJob above, and GetExportData differs from GetExportDataByJob and
    ''' GetExportDataByMeasXML. Each suffix names a separate slot.
    ''' </summary>
    Private GetPartInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetDeviceInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNumberOfRecordsInBetweenDatesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataByJobOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportTemplateDataByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportXMLDataInByteOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataFileNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataMeasureddateOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataFeaturesMeasuredOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataMeasurementsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomMeasurementsCountOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataFeaturesInspecOperationCompleted As System.Threading.SendOrPostCallback

    Private GetExportDataCountOperationCompleted As System.Threading.SendOrPostCallback

    Private IsCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Program, data-setup, device, data-set and translator operations follow.
    ''' GetDataSetupViewRecord, GetDataSetupViewChildRecord and GetDataSetupViewParentRecord are
    ''' three distinct slots. They are also separate from the GetSearchDataSetupViewRecord and
    ''' GetSearchDataSetupViewRecordNew fields declared earlier.
    ''' </summary>
    Private InsertProgramRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetProgramRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupViewRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupViewChildRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupViewParentRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSourcedropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSourcedropdownFilterListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDeviceInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDeviceListOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertDeviceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDeviceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteDeviceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTranslatorInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateTranslatorInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTranslatorInfoOperationCompleted As System.Threading.SendOrPostCallback

    Private FindTranslatorListOperationCompleted As System.Threading.SendOrPostCallback

    Private ActiveDeactiveDcsTranslatorOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTranslatorextInformationOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The contact, role-list, part, dropdown and data-set operations each hold a separate
    ''' delegate. InActivateDatasetRecord and ActivateDatasetRecord are opposite state changes with
    ''' their own fields. Started back to back, they complete independently, in whatever order the
    ''' server answers.
    ''' </summary>
    Private GetContactInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactUserInformationListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetRoleIdsListOperationCompleted As System.Threading.SendOrPostCallback

    Private ReassignContactUserOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSourceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertPartRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDevicedropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private InActivateDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivateDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetRecordBySelectionsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetRecordByIDOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTemplatesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNonGdzTemplatesOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNonGdzTemplatesCompleteListOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTemplatedropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSupplierdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCustomerdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetProgramdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The template, file-name, delete and verify operations through VerifyTemplateInAP each keep a
    ''' separate slot. DeleteTemplateRecord and DeleteTemplateVerifyByAutopublish differ by suffix
    ''' and are distinct fields. They are also distinct from DuplicateTemplateRecord further down.
    ''' </summary>
    Private InsertTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetCvsFileNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPdaFileNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetXmlFileIntegratedXsltOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTelvinoFileNameOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetTemplateSharedRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetSearchTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteTemplateVerifyByAutopublishOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyTemplateInAPOperationCompleted As System.Threading.SendOrPostCallback

    Private GetDataSetupUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDataSetupUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertContactRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ImportContactsOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteContactRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateContactUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetRolesdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetGroupdropdownOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLeveldropdownOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The user, menu, license and token operations follow. GetNoOfTokens,
    ''' GetNoOfTokensByGroupLevel and GetNoOfTokensUsedByGroupLevel are three separate slots. They
    ''' are also distinct from GetLicenseNumOfTokens declared near the top, whose field has no
    ''' paired event in this block.
    ''' </summary>
    Private InsertUserRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private InsertUserBuPerRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserSetupRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserSearchRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMasterMenuRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetMasterMenuRecordListOperationCompleted As System.Threading.SendOrPostCallback

    Private DuplicateUserRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ChangeUserPasswordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetContactidRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetChildMenuRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetRoleOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLicenseOperationCompleted As System.Threading.SendOrPostCallback

    Private LicenseExpireOperationCompleted As System.Threading.SendOrPostCallback

    Private LicenseHeartBeatOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNoOfTokensOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNoOfTokensByGroupLevelOperationCompleted As System.Threading.SendOrPostCallback

    Private GetNoOfTokensUsedByGroupLevelOperationCompleted As System.Threading.SendOrPostCallback

    Private GetLastUpdatedTokensOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' The last fields cover template, part, program and user update and delete operations, ending
    ''' with UpdateUserRecord. Its event, UpdateUserRecordCompleted, is the final declaration of the
    ''' class. That keeps the field order and the event order aligned to the end.
    ''' </summary>
    Private GetTemplateUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateTemplateUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateDocumentReocrdOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartListByPartIdOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdatePartRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetProgramUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateProgramRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartSearchRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartSearchListRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartSearchListRecordTopNOperationCompleted As System.Threading.SendOrPostCallback

    Private GetPartSearchListCountOperationCompleted As System.Threading.SendOrPostCallback

    Private InActivatePartRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private ActivatePartRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteProgramRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private VerifyEligibleDeleteUserOperationCompleted As System.Threading.SendOrPostCallback

    Private DeleteUserRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private DuplicateTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private GetUserBusUnitUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    Private UpdateUserRecordOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' This is a plain Boolean, so it starts as False in every new instance and stays False
    ''' until something assigns it. Nothing in this declaration links it to the inherited
    ''' UseDefaultCredentials property. Any link between the two depends only on where this flag
    ''' is read and written.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean

    ''' <summary>
    ''' For each Public Event declared with a delegate type, Visual Basic creates a hidden private
    ''' field named after the event plus the suffix Event, here
    ''' GetDataSourceListByCompanyCompletedEvent. It also creates add and remove accessors behind
    ''' AddHandler and RemoveHandler. Declaring another member with one of those hidden names in any
    ''' partial part of TelvinoInterface is a compile-time conflict.
    ''' </summary>
    Public Event GetDataSourceListByCompanyCompleted As GetDataSourceListByCompanyCompletedEventHandler

    Public Event GetDataSourceListForEmailsCompleted As GetDataSourceListForEmailsCompletedEventHandler

    Public Event VerifyEmailSubscriptionCompleted As VerifyEmailSubscriptionCompletedEventHandler

    Public Event GetEmailInformationCompleted As GetEmailInformationCompletedEventHandler

    Public Event GetQDMUserDetailsByUserIDCompleted As GetQDMUserDetailsByUserIDCompletedEventHandler

    Public Event SetApFeatureClasificationCompleted As SetApFeatureClasificationCompletedEventHandler

    Public Event GetApFeatureClasificationCompleted As GetApFeatureClasificationCompletedEventHandler

    Public Event GetApFeatureClasificationByUserIDCompleted As GetApFeatureClasificationByUserIDCompletedEventHandler

    Public Event DeleteApFeatureClasificationCompleted As DeleteApFeatureClasificationCompletedEventHandler

    Public Event GetApsetupParametersCompleted As GetApsetupParametersCompletedEventHandler

    Public Event UpdateTracefieldsByDataModIDCompleted As UpdateTracefieldsByDataModIDCompletedEventHandler

    Public Event IncludeTracefieldByHeaderIDCompleted As IncludeTracefieldByHeaderIDCompletedEventHandler

    Public Event SetEventToDataSetCompleted As SetEventToDataSetCompletedEventHandler

    Public Event SetEventToPartCompleted As SetEventToPartCompletedEventHandler

    Public Event ElapsedTimeFromLastSequenceFileUploadCompleted As ElapsedTimeFromLastSequenceFileUploadCompletedEventHandler

    Public Event GetDataSetEventFlagListCompleted As GetDataSetEventFlagListCompletedEventHandler

    Public Event GetPartEventFlagListCompleted As GetPartEventFlagListCompletedEventHandler

    Public Event GetSmsServiceProviderListCompleted As GetSmsServiceProviderListCompletedEventHandler

    ''' <summary>
    ''' Code outside TelvinoInterface can only subscribe to or unsubscribe from these events.
    ''' RaiseEvent is allowed only inside the declaring class, including any of its partial parts.
    ''' Even a class that inherits from TelvinoInterface cannot raise QDMSmsCompleted or its
    ''' neighbours directly.
    ''' </summary>
    Public Event QDMSmsCompleted As QDMSmsCompletedEventHandler

    Public Event SendSMSDPFailureCompleted As SendSMSDPFailureCompletedEventHandler

    Public Event SendBatchSMSDataSetFailCompleted As SendBatchSMSDataSetFailCompletedEventHandler

    ''' <summary>
    ''' RaiseEvent checks the hidden backing field for Nothing and does nothing when no handler is
    ''' attached. A completion raised for GetMcStatusListCompleted with zero subscribers is silently
    ''' dropped, with no exception. A handler added after the raise never sees that result, because
    ''' events are not buffered.
    ''' </summary>
    Public Event GetMcStatusListCompleted As GetMcStatusListCompletedEventHandler

    Public Event DeleteMcStatusCompleted As DeleteMcStatusCompletedEventHandler

    Public Event InActivateMcStatusCompleted As InActivateMcStatusCompletedEventHandler

    Public Event UpdateMcStatusCompleted As UpdateMcStatusCompletedEventHandler

    Public Event SetMcStatusCompleted As SetMcStatusCompletedEventHandler

    Public Event GetWfStageListCompleted As GetWfStageListCompletedEventHandler

    Public Event DeleteWfStageCompleted As DeleteWfStageCompletedEventHandler

    Public Event InActiveWfStageCompleted As InActiveWfStageCompletedEventHandler

    Public Event UpdateWfStageCompleted As UpdateWfStageCompletedEventHandler

    Public Event SetWfStageCompleted As SetWfStageCompletedEventHandler

    Public Event GetWfOperationsListCompleted As GetWfOperationsListCompletedEventHandler

    Public Event DeleteWfOperationsCompleted As DeleteWfOperationsCompletedEventHandler

    Public Event InActiveWfOperationsCompleted As InActiveWfOperationsCompletedEventHandler

    Public Event UpdateWfOperationsCompleted As UpdateWfOperationsCompletedEventHandler

    Public Event SetWfOperationsCompleted As SetWfOperationsCompletedEventHandler

    Public Event GetWfMasterListCompleted As GetWfMasterListCompletedEventHandler

    Public Event DeleteWfMasterCompleted As DeleteWfMasterCompletedEventHandler

    Public Event InActiveWfMasterCompleted As InActiveWfMasterCompletedEventHandler

    Public Event UpdateWfMasterCompleted As UpdateWfMasterCompletedEventHandler

    Public Event SetWfMasterCompleted As SetWfMasterCompletedEventHandler

    ''' <summary>
    ''' When several handlers are attached, RaiseEvent runs them one after another in the order they
    ''' were added. Adding the same handler twice makes it run twice per raise, for example two
    ''' AddHandler calls for one method on GetMcToolListCompleted mean two executions for each
    ''' completion.
    ''' </summary>
    Public Event GetMcToolInformationListCompleted As GetMcToolInformationListCompletedEventHandler

    Public Event GetMcToolListCompleted As GetMcToolListCompletedEventHandler

    Public Event InsertMcToolRecordCompleted As InsertMcToolRecordCompletedEventHandler

    Public Event UpdateMcToolRecordCompleted As UpdateMcToolRecordCompletedEventHandler

    Public Event DeleteMcToolRecordCompleted As DeleteMcToolRecordCompletedEventHandler

    Public Event DeactiveateMcToolRecordCompleted As DeactiveateMcToolRecordCompletedEventHandler

    Public Event GetMcOperatorListCompleted As GetMcOperatorListCompletedEventHandler

    Public Event InsertMcOperatorRecordCompleted As InsertMcOperatorRecordCompletedEventHandler

    Public Event UpdateMcOperatorRecordCompleted As UpdateMcOperatorRecordCompletedEventHandler

    Public Event DeleteMcOperatorRecordCompleted As DeleteMcOperatorRecordCompletedEventHandler

    Public Event DeactiveateMcOperatorRecordCompleted As DeactiveateMcOperatorRecordCompletedEventHandler

    Public Event GetOperatorInfoFromUserIDCompleted As GetOperatorInfoFromUserIDCompletedEventHandler

    ''' <summary>
    ''' Handlers run synchronously inside RaiseEvent. An exception thrown by one handler propagates
    ''' back to the code that raised the event, and handlers added after it do not run for that
    ''' raise. On a Windows Forms UI thread such an exception escapes into the message loop unless
    ''' the handler catches it.
    ''' </summary>
    Public Event GetMachineListbyLineCompleted As GetMachineListbyLineCompletedEventHandler

    Public Event GetMachineStateIDCompleted As GetMachineStateIDCompletedEventHandler

    Public Event GetBatchIDCompleted As GetBatchIDCompletedEventHandler

    Public Event GetJobNameAndBatchIDByDataSetIDCompleted As GetJobNameAndBatchIDByDataSetIDCompletedEventHandler

    Public Event GetMachineStatusReportListCompleted As GetMachineStatusReportListCompletedEventHandler

    Public Event GetStateLevelsListCompleted As GetStateLevelsListCompletedEventHandler

    Public Event InsertSatelliteStationCompleted As InsertSatelliteStationCompletedEventHandler

    Public Event UpdateSatelliteStationEndTimeCompleted As UpdateSatelliteStationEndTimeCompletedEventHandler

    Public Event GetBatchListWithJobDetailsByJobNameCompleted As GetBatchListWithJobDetailsByJobNameCompletedEventHandler

    Public Event SetBatchCompleted As SetBatchCompletedEventHandler

    Public Event GetActiveMachineListCompleted As GetActiveMachineListCompletedEventHandler

    Public Event GetActiveMcStateListByMachineIDCompleted As GetActiveMcStateListByMachineIDCompletedEventHandler

    Public Event GetJobInspectionsCompleted As GetJobInspectionsCompletedEventHandler

    Public Event GetMachineFromDatasetCompleted As GetMachineFromDatasetCompletedEventHandler

    Public Event GetJobExceptionsCompleted As GetJobExceptionsCompletedEventHandler

    Public Event GetPartDashBoardStatusCompleted As GetPartDashBoardStatusCompletedEventHandler

    Public Event GetActiveSatelliteStationListCompleted As GetActiveSatelliteStationListCompletedEventHandler

    Public Event GetAutopublishReportByApIDCompleted As GetAutopublishReportByApIDCompletedEventHandler

    Public Event ResolveMachineExceptionCompleted As ResolveMachineExceptionCompletedEventHandler

    Public Event InsertResolutionCompleted As InsertResolutionCompletedEventHandler

    ''' <summary>
    ''' The backing delegate keeps every subscribing instance reachable while the proxy is
    ''' reachable. A form that attaches a handler to InsertMachineStateCompleted, for example, stays
    ''' in memory until it removes the handler or the proxy itself becomes unreachable.
    ''' </summary>
    Public Event InsertMachineStateCompleted As InsertMachineStateCompletedEventHandler

    Public Event GetSatelliteStationListCompleted As GetSatelliteStationListCompletedEventHandler

    Public Event GetCustomersListByJobIDCompleted As GetCustomersListByJobIDCompletedEventHandler

    Public Event GetWorkOrderForDatasetCompleted As GetWorkOrderForDatasetCompletedEventHandler

    Public Event WorkOrderSubmitListCompleted As WorkOrderSubmitListCompletedEventHandler

    Public Event UpdateSatelliteStationTimeCompleted As UpdateSatelliteStationTimeCompletedEventHandler

    Public Event CreateBatchIdAndWorkOrderCompleted As CreateBatchIdAndWorkOrderCompletedEventHandler

    Public Event VerifyBatchByJobIDMcStateIdDataSetIDCompleted As VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventHandler

    Public Event VerifyBatchNameByDataSetIDCompleted As VerifyBatchNameByDataSetIDCompletedEventHandler

    Public Event GetJobIDByJobNameCompleted As GetJobIDByJobNameCompletedEventHandler

    Public Event UpdateTracefieldsBatchIDCompleted As UpdateTracefieldsBatchIDCompletedEventHandler

    Public Event GetBatchNameByDataSetIDCompleted As GetBatchNameByDataSetIDCompletedEventHandler

    Public Event GetBatchIDByNameCompleted As GetBatchIDByNameCompletedEventHandler

    Public Event GetWorkOrderSubmitForDatasetCompleted As GetWorkOrderSubmitForDatasetCompletedEventHandler

    Public Event IsSatelliteAlreadyRunningCompleted As IsSatelliteAlreadyRunningCompletedEventHandler

    Public Event GetJobHistoryCompleted As GetJobHistoryCompletedEventHandler

    ''' <summary>
    ''' A variable declared WithEvents of type TelvinoInterface can attach handlers with Handles
    ''' clauses naming these events, for example Handles proxy.GetSummaryStatisticsCompleted. The
    ''' event name is part of that clause. Renaming an event here turns every such clause into a
    ''' compile error.
    ''' </summary>
    Public Event GetSummaryStatisticsCompleted As GetSummaryStatisticsCompletedEventHandler

    Public Event InsertSummaryDashboardSetupCompleted As InsertSummaryDashboardSetupCompletedEventHandler

    Public Event UpdateSummaryDashboardSetupCompleted As UpdateSummaryDashboardSetupCompletedEventHandler

    Public Event GetSummaryDashboardSetupListCompleted As GetSummaryDashboardSetupListCompletedEventHandler

    Public Event GetSummaryStatsReportXmlCompleted As GetSummaryStatsReportXmlCompletedEventHandler

    Public Event GetMachineUtilizationXmlCompleted As GetMachineUtilizationXmlCompletedEventHandler

    Public Event GetMachineShopDashboardInfoCompleted As GetMachineShopDashboardInfoCompletedEventHandler

    Public Event GetExceptionDashboardCompleted As GetExceptionDashboardCompletedEventHandler

    Public Event GetMachineShopReportListCompleted As GetMachineShopReportListCompletedEventHandler

    Public Event GetNoOfMachinesByLineCompleted As GetNoOfMachinesByLineCompletedEventHandler

    Public Event SkipExceptionCompleted As SkipExceptionCompletedEventHandler

    Public Event GetServerTimeCompleted As GetServerTimeCompletedEventHandler

    Public Event GetBatchListCompleted As GetBatchListCompletedEventHandler

    Public Event VerifyWfOperationNameCompleted As VerifyWfOperationNameCompletedEventHandler

    Public Event GetMachineListWithBuildingAndLineNameCompleted As GetMachineListWithBuildingAndLineNameCompletedEventHandler

    Public Event GetMcStatusListByStateGroupIDCompleted As GetMcStatusListByStateGroupIDCompletedEventHandler

    Public Event GetDataSourceListByDSNameCompleted As GetDataSourceListByDSNameCompletedEventHandler

    Public Event GetResolutionTypeListCompleted As GetResolutionTypeListCompletedEventHandler

    Public Event GetExportDataFileNameByJobCompleted As GetExportDataFileNameByJobCompletedEventHandler

    Public Event GetEmailActivityListCompleted As GetEmailActivityListCompletedEventHandler

    Public Event GetContactEmailListCompleted As GetContactEmailListCompletedEventHandler

    Public Event GetEmailModuleListCompleted As GetEmailModuleListCompletedEventHandler

    Public Event GetMachineStateByMachineIDCompleted As GetMachineStateByMachineIDCompletedEventHandler

    ''' <summary>
    ''' Through relaxed delegate conversion, a handler can be a Sub with no parameters at all and
    ''' still subscribe to any of these events. It then cannot read the completion arguments. A
    ''' handler that does need the result has to declare parameters compatible with the event's
    ''' handler type.
    ''' </summary>
    Public Event CheckTemplateUserPermissionCompleted As CheckTemplateUserPermissionCompletedEventHandler

    Public Event VerifyUserLevelAccessCompleted As VerifyUserLevelAccessCompletedEventHandler

    Public Event GetSummaryStatsReportTypeListCompleted As GetSummaryStatsReportTypeListCompletedEventHandler

    Public Event GetUserListFromActivityCompleted As GetUserListFromActivityCompletedEventHandler

    Public Event GetActivityListInXmlReportCompleted As GetActivityListInXmlReportCompletedEventHandler

    Public Event GetUserActivityReportCompleted As GetUserActivityReportCompletedEventHandler

    Public Event GetUserKeyActivityReportCompleted As GetUserKeyActivityReportCompletedEventHandler

    Public Event AutoPublishSessionLogReportCompleted As AutoPublishSessionLogReportCompletedEventHandler

    Public Event DCSATransSessionLogReportCompleted As DCSATransSessionLogReportCompletedEventHandler

    Public Event LogCountCompleted As LogCountCompletedEventHandler

    Public Event GetAreaReportCompleted As GetAreaReportCompletedEventHandler

    Public Event GetLifeCycleDataReportCompleted As GetLifeCycleDataReportCompletedEventHandler

    Public Event GetInspPrgStatusInformationListCompleted As GetInspPrgStatusInformationListCompletedEventHandler

    Public Event GetSelectTblInformationListCompleted As GetSelectTblInformationListCompletedEventHandler

    Public Event GetAreaTblInformationListCompleted As GetAreaTblInformationListCompletedEventHandler

    Public Event GetSystemAuditInformationListCompleted As GetSystemAuditInformationListCompletedEventHandler

    Public Event GetSystemAuditReportListCompleted As GetSystemAuditReportListCompletedEventHandler

    ''' <summary>
    ''' RemoveHandler detaches a handler only when given a delegate equal to the one that was added.
    ''' AddressOf on the same method and target produces an equal delegate. A second lambda, even
    ''' with an identical body, does not, so a lambda attached to SendEMailCompleted has to be kept
    ''' in a variable if it is ever to be removed.
    ''' </summary>
    Public Event SendEMailCompleted As SendEMailCompletedEventHandler

    Public Event QDMEMailCompleted As QDMEMailCompletedEventHandler

    Public Event GetDataIntegritySPReportDetailsCompleted As GetDataIntegritySPReportDetailsCompletedEventHandler

    Public Event GetDataIntegrityReportDetailsCompleted As GetDataIntegrityReportDetailsCompletedEventHandler

    Public Event GetIDataReportPartDetailsCompleted As GetIDataReportPartDetailsCompletedEventHandler

    ''' <summary>
    ''' RemoveHandler with a handler that was never added does nothing and throws nothing. If the
    ''' same handler was added twice, one RemoveHandler removes only the most recently added
    ''' occurrence. For the config events below, a handler added twice therefore needs two removals
    ''' before it stops running.
    ''' </summary>
    Public Event SetConfigActiveCompleted As SetConfigActiveCompletedEventHandler

    Public Event DeleteConfigActiveCompleted As DeleteConfigActiveCompletedEventHandler

    Public Event UpdateConfigActiveCompleted As UpdateConfigActiveCompletedEventHandler

    Public Event GetConfigActiveListCompleted As GetConfigActiveListCompletedEventHandler

    Public Event SelectedConfigLevelActiveCompleted As SelectedConfigLevelActiveCompletedEventHandler

    Public Event SetConfigSetupCompleted As SetConfigSetupCompletedEventHandler

    Public Event DeleteConfigSetupCompleted As DeleteConfigSetupCompletedEventHandler

    Public Event UpdateConfigSetupCompleted As UpdateConfigSetupCompletedEventHandler

    Public Event GetConfigSetupListCompleted As GetConfigSetupListCompletedEventHandler

    Public Event ImportConfigSetupCompleted As ImportConfigSetupCompletedEventHandler

    Public Event SetConfigGroupCompleted As SetConfigGroupCompletedEventHandler

    Public Event DeleteConfigGroupCompleted As DeleteConfigGroupCompletedEventHandler

    Public Event UpdateConfigGroupCompleted As UpdateConfigGroupCompletedEventHandler

    Public Event GetConfigGroupListCompleted As GetConfigGroupListCompletedEventHandler

    Public Event GetConfigKeyValueCompleted As GetConfigKeyValueCompletedEventHandler

    Public Event GetConfigKeyDescriptionCompleted As GetConfigKeyDescriptionCompletedEventHandler

    Public Event GetDBVersionCompleted As GetDBVersionCompletedEventHandler

    Public Event UploadTemplateCompleted As UploadTemplateCompletedEventHandler

    Public Event SetCustomDataSetCompleted As SetCustomDataSetCompletedEventHandler

    Public Event GetCustomDataSetCompleted As GetCustomDataSetCompletedEventHandler

    Public Event GetCustomDataSetListCompleted As GetCustomDataSetListCompletedEventHandler

    Public Event GetCustomDataSetRecordByIDCompleted As GetCustomDataSetRecordByIDCompletedEventHandler

    Public Event GetCustomDataSetRecordCompleted As GetCustomDataSetRecordCompletedEventHandler

    Public Event UpdateCustomDataSetCompleted As UpdateCustomDataSetCompletedEventHandler

    Public Event DeleteCustomDataSetCompleted As DeleteCustomDataSetCompletedEventHandler

    ''' <summary>
    ''' A handler runs on whichever thread executes RaiseEvent. For completions delivered through a
    ''' UI SynchronizationContext that is the UI thread. In a context-free host it can be a pool
    ''' thread, so a handler of SetDataEntryCompleted in a service must not assume any particular
    ''' thread.
    ''' </summary>
    Public Event SetDataEntryCompleted As SetDataEntryCompletedEventHandler

    Public Event SetDataEntryByRecordCompleted As SetDataEntryByRecordCompletedEventHandler

    Public Event GetPreviousMeasureActualsCompleted As GetPreviousMeasureActualsCompletedEventHandler

    Public Event GetDataEntryPortalCompleted As GetDataEntryPortalCompletedEventHandler

    Public Event VerifySequenceCompleted As VerifySequenceCompletedEventHandler

    Public Event NewSequenceCompleted As NewSequenceCompletedEventHandler

    Public Event GetTelvinoRolesAndUsersCompleted As GetTelvinoRolesAndUsersCompletedEventHandler

    Public Event GetTelvinoRolesByLevelIDCompleted As GetTelvinoRolesByLevelIDCompletedEventHandler

    Public Event GetAllChildMenuRecordCompleted As GetAllChildMenuRecordCompletedEventHandler

    Public Event SetChildMenuToRolesCompleted As SetChildMenuToRolesCompletedEventHandler

    Public Event SetNewRoleCompleted As SetNewRoleCompletedEventHandler

    Public Event VerifyRoleNameCompleted As VerifyRoleNameCompletedEventHandler

    Public Event UpdateRoleIdDcsAccessCompleted As UpdateRoleIdDcsAccessCompletedEventHandler

    Public Event GetGroupAndLevelIdsCompleted As GetGroupAndLevelIdsCompletedEventHandler

    Public Event UpdateRoleNameCompleted As UpdateRoleNameCompletedEventHandler

    Public Event GetCustomReportListCompleted As GetCustomReportListCompletedEventHandler

    Public Event DeleteCustomReportCompleted As DeleteCustomReportCompletedEventHandler

    Public Event AddCustomReportCompleted As AddCustomReportCompletedEventHandler

    Public Event UpdateCustomReportCompleted As UpdateCustomReportCompletedEventHandler

    Public Event SetStagingBinCreationCompleted As SetStagingBinCreationCompletedEventHandler

    ''' <summary>
    ''' Events are instance members, so each proxy has its own subscriber lists. Attaching a handler
    ''' to SetQDMMessagesCompleted on one TelvinoInterface object does not make it hear completions
    ''' raised on a different object of the same class.
    ''' </summary>
    Public Event SetQDMMessagesCompleted As SetQDMMessagesCompletedEventHandler

    Public Event GetQDMMessagesCompleted As GetQDMMessagesCompletedEventHandler

    Public Event BinCreationCompleted As BinCreationCompletedEventHandler

    Public Event SetServersEntryCompleted As SetServersEntryCompletedEventHandler

    Public Event UpdateServersEntryCompleted As UpdateServersEntryCompletedEventHandler

    Public Event DeleteServersEntryCompleted As DeleteServersEntryCompletedEventHandler

    Public Event ServersListCompleted As ServersListCompletedEventHandler

    Public Event LogServersListCompleted As LogServersListCompletedEventHandler

    Public Event ServersListAllCompleted As ServersListAllCompletedEventHandler

    Public Event GetTableNameCompleted As GetTableNameCompletedEventHandler

    Public Event GetColumnNameCompleted As GetColumnNameCompletedEventHandler

    Public Event GetXmlDataCompleted As GetXmlDataCompletedEventHandler

    Public Event GetDataSetupRecordWithRangeCompleted As GetDataSetupRecordWithRangeCompletedEventHandler

    Public Event GetAutopublishReportListWithRangeCompleted As GetAutopublishReportListWithRangeCompletedEventHandler

    Public Event GetQDMMessageListCompleted As GetQDMMessageListCompletedEventHandler

    Public Event GetQDMMessageByFormKeyCompleted As GetQDMMessageByFormKeyCompletedEventHandler

    Public Event SetQDMMessageCompleted As SetQDMMessageCompletedEventHandler

    Public Event GetQDMMessageByMessIDCompleted As GetQDMMessageByMessIDCompletedEventHandler

    Public Event DeleteQDMMessageByMessIDCompleted As DeleteQDMMessageByMessIDCompletedEventHandler

    Public Event UpdateQDMMessageCompleted As UpdateQDMMessageCompletedEventHandler

    ''' <summary>
    ''' Because handlers run one after another, a slow handler delays every later handler for the
    ''' same raise, and the raising code does not continue until all of them return. For
    ''' GetChartDataCompleted or AuthenticatedUserLoginCompleted with several subscribers, total
    ''' time is the sum of the handlers' times.
    ''' </summary>
    Public Event GetChartDataCompleted As GetChartDataCompletedEventHandler

    Public Event GetRealChartDataCompleted As GetRealChartDataCompletedEventHandler

    Public Event GetApLogSessionChartDataCompleted As GetApLogSessionChartDataCompletedEventHandler

    Public Event GetJSNSCountByDataSetIDCompleted As GetJSNSCountByDataSetIDCompletedEventHandler

    Public Event QDMImportDataServiceCompleted As QDMImportDataServiceCompletedEventHandler

    Public Event GetQDMMessageByIDsCompleted As GetQDMMessageByIDsCompletedEventHandler

    Public Event GetMenuMessageByIDsCompleted As GetMenuMessageByIDsCompletedEventHandler

    Public Event DeleteBussinesRecordPermanentlyCompleted As DeleteBussinesRecordPermanentlyCompletedEventHandler

    Public Event SetStationMessageEMailCompleted As SetStationMessageEMailCompletedEventHandler

    Public Event AuthenticatedUserLoginCompleted As AuthenticatedUserLoginCompletedEventHandler

    Public Event AuthenticatedEncodedUserLoginCompleted As AuthenticatedEncodedUserLoginCompletedEventHandler

    Public Event GetChartDataByTypeCompleted As GetChartDataByTypeCompletedEventHandler

    Public Event ServerGroupListCompleted As ServerGroupListCompletedEventHandler

    Public Event ServerGroupAllocatedListCompleted As ServerGroupAllocatedListCompletedEventHandler

    Public Event ServerGroupSetupCompleted As ServerGroupSetupCompletedEventHandler

    Public Event DeleteGroupServersEntryCompleted As DeleteGroupServersEntryCompletedEventHandler

    ''' <summary>
    ''' TelvinoInterface inherits Dispose from Component. Component.Dispose raises its Disposed
    ''' event and removes the component from its container, but it does not detach handlers from
    ''' these Completed events. Subscribers to the session events stay attached until they call
    ''' RemoveHandler themselves.
    ''' </summary>
    Public Event SetActiveUserSessionsCompleted As SetActiveUserSessionsCompletedEventHandler

    Public Event StopActiveUserSessionCompleted As StopActiveUserSessionCompletedEventHandler

    Public Event UpdateActiveUserSessionsCompleted As UpdateActiveUserSessionsCompletedEventHandler

    Public Event GetActiveUserSessionsListCompleted As GetActiveUserSessionsListCompletedEventHandler

    Public Event DeleteActiveUserSessionsCompleted As DeleteActiveUserSessionsCompletedEventHandler

    Public Event GetUserSessionsDataCompleted As GetUserSessionsDataCompletedEventHandler

    Public Event GetHLCDataSetReportCompleted As GetHLCDataSetReportCompletedEventHandler

    Public Event SetSSReportCompleted As SetSSReportCompletedEventHandler

    Public Event HLCSummaryReportCompleted As HLCSummaryReportCompletedEventHandler

    Public Event SendGroupEmailMsgCompleted As SendGroupEmailMsgCompletedEventHandler

    Public Event SetStationMessageEMailXmlFormatCompleted As SetStationMessageEMailXmlFormatCompletedEventHandler

    Public Event IsNewDataAvailableCompleted As IsNewDataAvailableCompletedEventHandler

    Public Event SetErrorCodeCompleted As SetErrorCodeCompletedEventHandler

    Public Event GeErrorCodeListByGroupIDCompleted As GeErrorCodeListByGroupIDCompletedEventHandler

    Public Event OnDemandHLCCompleted As OnDemandHLCCompletedEventHandler

    Public Event GetHLLevel1ReportCompleted As GetHLLevel1ReportCompletedEventHandler

    Public Event GetSearchByListCompleted As GetSearchByListCompletedEventHandler

    Public Event GetDataSetupRecordForDirectLoadCompleted As GetDataSetupRecordForDirectLoadCompletedEventHandler

    Public Event GetLanguageListCompleted As GetLanguageListCompletedEventHandler

    Public Event GetUserLanguageCompleted As GetUserLanguageCompletedEventHandler

    Public Event UpdateDcsTokenCompleted As UpdateDcsTokenCompletedEventHandler

    ''' <summary>
    ''' A subscriber has to attach its handler before it starts the call it wants to hear about. If
    ''' the completion is raised while no handler is attached, EncodeBase64Completed or
    ''' DecodeBase64Completed passes with no effect, and there is no way to replay it later.
    ''' </summary>
    Public Event EncodeBase64Completed As EncodeBase64CompletedEventHandler

    Public Event DecodeBase64Completed As DecodeBase64CompletedEventHandler

    Public Event SetDummyTemplateCompleted As SetDummyTemplateCompletedEventHandler

    Public Event SetEventRecordCompleted As SetEventRecordCompletedEventHandler

    Public Event SetEventRecordListCompleted As SetEventRecordListCompletedEventHandler

    Public Event GetEventTypesCompleted As GetEventTypesCompletedEventHandler

    Public Event SendBatchEmailDataSetFailCompleted As SendBatchEmailDataSetFailCompletedEventHandler

    Public Event DeleteBuRecordCompleted As DeleteBuRecordCompletedEventHandler

    Public Event ResetPasswordCompleted As ResetPasswordCompletedEventHandler

    Public Event GetExportGenericstringCompleted As GetExportGenericstringCompletedEventHandler

    Public Event GetSearchDataSetupViewRecordCompleted As GetSearchDataSetupViewRecordCompletedEventHandler

    Public Event GetUserBusinessUnitsCompleted As GetUserBusinessUnitsCompletedEventHandler

    Public Event GetNominalInformationCompleted As GetNominalInformationCompletedEventHandler

    Public Event UpdateFeatureNominalInformationCompleted As UpdateFeatureNominalInformationCompletedEventHandler

    Public Event UpdateMeasureNominalInformationCompleted As UpdateMeasureNominalInformationCompletedEventHandler

    Public Event AddNominalInformationCompleted As AddNominalInformationCompletedEventHandler

    Public Event GetManageDataSetupListCompleted As GetManageDataSetupListCompletedEventHandler

    Public Event GetManageDataTracefieldsListCompleted As GetManageDataTracefieldsListCompletedEventHandler

    Public Event GetManageDataValuesListCompleted As GetManageDataValuesListCompletedEventHandler

    Public Event DeleteManageDataValueByIDCompleted As DeleteManageDataValueByIDCompletedEventHandler

    Public Event UpdateManageActualValueCompleted As UpdateManageActualValueCompletedEventHandler

    Public Event GetManageDataCountCompleted As GetManageDataCountCompletedEventHandler

    Public Event UpdateTracefieldsCompleted As UpdateTracefieldsCompletedEventHandler

    Public Event CopyTemplatesCompleted As CopyTemplatesCompletedEventHandler

    Public Event CopyDataCompleted As CopyDataCompletedEventHandler

    Public Event GetDashboardReportInfoCompleted As GetDashboardReportInfoCompletedEventHandler

    Public Event GetReportTypeCompleted As GetReportTypeCompletedEventHandler

    Public Event SetDashboardReportParametersCompleted As SetDashboardReportParametersCompletedEventHandler

    ''' <summary>
    ''' One method can handle several of these events through a Handles clause listing them, for
    ''' example InsertCustomerCompleted and UpdateCustomerCompleted together. This works only if its
    ''' parameters are compatible with each event's handler type. A parameterless Sub meets that
    ''' condition for all of them through relaxed conversion.
    ''' </summary>
    Public Event GetCustomersListCompleted As GetCustomersListCompletedEventHandler

    Public Event InsertCustomerCompleted As InsertCustomerCompletedEventHandler

    Public Event UpdateCustomerCompleted As UpdateCustomerCompletedEventHandler

    Public Event DeleteCustomerRecordCompleted As DeleteCustomerRecordCompletedEventHandler

    Public Event GetCompanyListCompleted As GetCompanyListCompletedEventHandler

    Public Event InsertCompanyCompleted As InsertCompanyCompletedEventHandler

    Public Event UpdateCompanyCompleted As UpdateCompanyCompletedEventHandler

    Public Event DeleteCompanyRecordCompleted As DeleteCompanyRecordCompletedEventHandler

    Public Event GetBussinesListCompleted As GetBussinesListCompletedEventHandler

    Public Event GetStatusGroupListCompleted As GetStatusGroupListCompletedEventHandler

    Public Event InsertStatusGroupInfoCompleted As InsertStatusGroupInfoCompletedEventHandler

    Public Event UpdateStatusGroupInfoCompleted As UpdateStatusGroupInfoCompletedEventHandler

    Public Event DeleteStatusGroupRecordCompleted As DeleteStatusGroupRecordCompletedEventHandler

    Public Event ActivateStatusGroupRecordCompleted As ActivateStatusGroupRecordCompletedEventHandler

    Public Event GetMachineListCompleted As GetMachineListCompletedEventHandler

    Public Event InsertMachineInfoCompleted As InsertMachineInfoCompletedEventHandler

    Public Event UpdateMachineInfoCompleted As UpdateMachineInfoCompletedEventHandler

    Public Event DeleteMachineRecordCompleted As DeleteMachineRecordCompletedEventHandler

    Public Event ActivateMachineRecordCompleted As ActivateMachineRecordCompletedEventHandler

    Public Event GetDeviceInspectionWorkOrderListCompleted As GetDeviceInspectionWorkOrderListCompletedEventHandler

    Public Event GetDatasetStateCompleted As GetDatasetStateCompletedEventHandler

    Public Event GetMcMcStateByMachineIdCompleted As GetMcMcStateByMachineIdCompletedEventHandler

    Public Event GetBuildingListCompleted As GetBuildingListCompletedEventHandler

    Public Event InsertInspectionWorkOrderCompleted As InsertInspectionWorkOrderCompletedEventHandler

    Public Event HasDuplicateRecordCompleted As HasDuplicateRecordCompletedEventHandler

    Public Event GetMachineStatusListCompleted As GetMachineStatusListCompletedEventHandler

    Public Event InsertBuildingInfoCompleted As InsertBuildingInfoCompletedEventHandler

    Public Event UpdateBuildingInfoCompleted As UpdateBuildingInfoCompletedEventHandler

    Public Event DeleteBuildingRecordCompleted As DeleteBuildingRecordCompletedEventHandler

    Public Event ActivateBuildingRecordCompleted As ActivateBuildingRecordCompletedEventHandler

    Public Event GetLineListCompleted As GetLineListCompletedEventHandler

    Public Event InsertLineInfoCompleted As InsertLineInfoCompletedEventHandler

    Public Event UpdateLineInfoCompleted As UpdateLineInfoCompletedEventHandler

    Public Event DeleteLineRecordCompleted As DeleteLineRecordCompletedEventHandler

    Public Event ActivateLineRecordCompleted As ActivateLineRecordCompletedEventHandler

    ''' <summary>
    ''' The job events follow the GetJobList, InsertJobInfo, UpdateJobInfo, DeleteJobRecord and
    ''' ActivateJobRecord fields one for one. The same five-step shape appears just above for
    ''' buildings and lines. Each event's name matches its field with OperationCompleted replaced by
    ''' Completed.
    ''' </summary>
    Public Event GetJobListCompleted As GetJobListCompletedEventHandler

    Public Event InsertJobInfoCompleted As InsertJobInfoCompletedEventHandler

    Public Event UpdateJobInfoCompleted As UpdateJobInfoCompletedEventHandler

    Public Event DeleteJobRecordCompleted As DeleteJobRecordCompletedEventHandler

    Public Event ActivateJobRecordCompleted As ActivateJobRecordCompletedEventHandler

    Public Event InsertBussinesInfoCompleted As InsertBussinesInfoCompletedEventHandler

    Public Event UpdateBussinesInfoCompleted As UpdateBussinesInfoCompletedEventHandler

    Public Event DeleteBussinesRecordCompleted As DeleteBussinesRecordCompletedEventHandler

    Public Event GetCurrentUserWindowsLoginValidationCompleted As GetCurrentUserWindowsLoginValidationCompletedEventHandler

    Public Event GetDatasetFilterQueryInformationListCompleted As GetDatasetFilterQueryInformationListCompletedEventHandler

    Public Event GetTypeOfReportInformationListCompleted As GetTypeOfReportInformationListCompletedEventHandler

    Public Event GetTriggerParameterInformationListCompleted As GetTriggerParameterInformationListCompletedEventHandler

    Public Event GetOutputParameterInformationListCompleted As GetOutputParameterInformationListCompletedEventHandler

    ''' <summary>
    ''' The autopublish events, from SetAutopublishReportCompleted through
    ''' InvokeAutopublishReportCompleted, are distinct events. A subscriber to
    ''' InvokeAutopublishReportCompleted therefore hears only completions raised for that operation.
    ''' Completions for GetAutopublishReportList or the delete and activate operations reach only
    ''' their own subscribers.
    ''' </summary>
    Public Event SetAutopublishReportCompleted As SetAutopublishReportCompletedEventHandler

    Public Event UpdateAutopublishReportCompleted As UpdateAutopublishReportCompletedEventHandler

    Public Event DeleteAutopublishReportInformationCompleted As DeleteAutopublishReportInformationCompletedEventHandler

    Public Event ActivateAutopublishReportInformationCompleted As ActivateAutopublishReportInformationCompletedEventHandler

    Public Event VerifyLinkRecordsCompleted As VerifyLinkRecordsCompletedEventHandler

    Public Event DeleteIndependentRecordsByIDCompleted As DeleteIndependentRecordsByIDCompletedEventHandler

    Public Event GetAutopublishReportListCompleted As GetAutopublishReportListCompletedEventHandler

    Public Event InvokeAutopublishReportCompleted As InvokeAutopublishReportCompletedEventHandler

    ''' <summary>
    ''' Subscribers can be Shared methods as well as instance methods. A Shared handler stores no
    ''' target object, so attaching it to a permission event such as
    ''' DeleteUserIdsDSPermissionCompleted keeps no form or other instance alive through the proxy.
    ''' </summary>
    Public Event InsertUserDataSourcePermRecordCompleted As InsertUserDataSourcePermRecordCompletedEventHandler

    Public Event UpdateDataSourcePermRecordCompleted As UpdateDataSourcePermRecordCompletedEventHandler

    Public Event SpUpdateDataSourcePermRecordCompleted As SpUpdateDataSourcePermRecordCompletedEventHandler

    Public Event DeleteUserIdsDSPermissionCompleted As DeleteUserIdsDSPermissionCompletedEventHandler

    Public Event GetUserDataSourceListByIDCompleted As GetUserDataSourceListByIDCompletedEventHandler

    Public Event GetDataSourceAccessPermissionCompleted As GetDataSourceAccessPermissionCompletedEventHandler

    Public Event GetEarliestLatestDatesCompleted As GetEarliestLatestDatesCompletedEventHandler

    Public Event GetSampleDatesCompleted As GetSampleDatesCompletedEventHandler

    Public Event GetGenericIDwithValuesCompleted As GetGenericIDwithValuesCompletedEventHandler

    Public Event GetLastNReportTypeCompleted As GetLastNReportTypeCompletedEventHandler

    Public Event AddFavoritesCompleted As AddFavoritesCompletedEventHandler

    Public Event DeleteFavoritesCompleted As DeleteFavoritesCompletedEventHandler

    Public Event ChangeEmailAlertCompleted As ChangeEmailAlertCompletedEventHandler

    Public Event GetHLLevel2ReportCompleted As GetHLLevel2ReportCompletedEventHandler

    Public Event GetHLLevel3ReportCompleted As GetHLLevel3ReportCompletedEventHandler

    Public Event GetFavoritesListCompleted As GetFavoritesListCompletedEventHandler

    Public Event GetFavoritesListTopNCompleted As GetFavoritesListTopNCompletedEventHandler

    Public Event GetManagementReportListCompleted As GetManagementReportListCompletedEventHandler

    Public Event GetManagementReportListByIDCompleted As GetManagementReportListByIDCompletedEventHandler

    ''' <summary>
    ''' Under Option Strict Off in a subscriber's file, AddressOf to a handler whose parameter types
    ''' only convert by narrowing can still compile. A mismatch then surfaces when the event is
    ''' raised. Under Option Strict On in that file, the same subscription is rejected at compile
    ''' time.
    ''' </summary>
    Public Event GetHighLevelReportWithPistPpPpkCompleted As GetHighLevelReportWithPistPpPpkCompletedEventHandler

    Public Event GetLevelOneInformationCompleted As GetLevelOneInformationCompletedEventHandler

    Public Event GetLevelOneInformationByConfigIDCompleted As GetLevelOneInformationByConfigIDCompletedEventHandler

    Public Event GetHLCStatisticsCompleted As GetHLCStatisticsCompletedEventHandler

    Public Event GetHLCDataSourcedropdownCompleted As GetHLCDataSourcedropdownCompletedEventHandler

    Public Event GetHLCLevel1DataSourcedropdownCompleted As GetHLCLevel1DataSourcedropdownCompletedEventHandler

    Public Event InsertLevelOneInformationCompleted As InsertLevelOneInformationCompletedEventHandler

    Public Event InsertLevelTwoInformationCompleted As InsertLevelTwoInformationCompletedEventHandler

    Public Event UpdateLevelTwoInformationCompleted As UpdateLevelTwoInformationCompletedEventHandler

    Public Event DeleteHLCCongurationCompleted As DeleteHLCCongurationCompletedEventHandler

    Public Event GetConfigNameListCompleted As GetConfigNameListCompletedEventHandler

    Public Event InsertSetupNameCompleted As InsertSetupNameCompletedEventHandler

    Public Event GetSetupNameListCompleted As GetSetupNameListCompletedEventHandler

    Public Event GetSetupNameListBySetupIDCompleted As GetSetupNameListBySetupIDCompletedEventHandler

    Public Event NameUpdateAvailabilityCompleted As NameUpdateAvailabilityCompletedEventHandler

    Public Event CleanupExpDetailCompleted As CleanupExpDetailCompletedEventHandler

    Public Event StopStartStopCleanupServiceCompleted As StopStartStopCleanupServiceCompletedEventHandler

    ''' <summary>
    ''' GetNumberOfActiveUsersCompleted and GetNumberOfActiveQdmViewerUsersCompleted are separate
    ''' events. A count display wired to one receives nothing when the other operation completes,
    ''' even though both report user counts.
    ''' </summary>
    Public Event GetNumberOfActiveUsersCompleted As GetNumberOfActiveUsersCompletedEventHandler

    Public Event GetNumberOfActiveQdmViewerUsersCompleted As GetNumberOfActiveQdmViewerUsersCompletedEventHandler

    Public Event GetLegendListCompleted As GetLegendListCompletedEventHandler

    Public Event SetLegendListParametersCompleted As SetLegendListParametersCompletedEventHandler

    Public Event GetAutopublishReportInfoCompleted As GetAutopublishReportInfoCompletedEventHandler

    Public Event VerifyAutopublishReportInfoCompleted As VerifyAutopublishReportInfoCompletedEventHandler

    Public Event GetLegendListParametersCompleted As GetLegendListParametersCompletedEventHandler

    Public Event UpdateLegendListParametersCompleted As UpdateLegendListParametersCompletedEventHandler

    Public Event DeleteLegendListParametersCompleted As DeleteLegendListParametersCompletedEventHandler

    Public Event GetGenericIDByNameCompleted As GetGenericIDByNameCompletedEventHandler

    Public Event DeleteRecordByIDCompleted As DeleteRecordByIDCompletedEventHandler

    Public Event GetRecordsCountByIDCompleted As GetRecordsCountByIDCompletedEventHandler

    Public Event GetGenericNameByIDCompleted As GetGenericNameByIDCompletedEventHandler

    Public Event GetStatisticsValuesByUserIDCompleted As GetStatisticsValuesByUserIDCompletedEventHandler

    Public Event SetActivityUserCompleted As SetActivityUserCompletedEventHandler

    Public Event SLErrorLogfileCompleted As SLErrorLogfileCompletedEventHandler

    Public Event FindAvailableBusinessUnitsCompleted As FindAvailableBusinessUnitsCompletedEventHandler

    Public Event GetAccessibleDataSourceCompleted As GetAccessibleDataSourceCompletedEventHandler

    Public Event GetPartInformationListCompleted As GetPartInformationListCompletedEventHandler

    Public Event GetDataSetDeviceInformationListCompleted As GetDataSetDeviceInformationListCompletedEventHandler

    Public Event GetNumberOfRecordsInBetweenDatesCompleted As GetNumberOfRecordsInBetweenDatesCompletedEventHandler

    ''' <summary>
    ''' The export events, from GetExportDataCompleted through GetExportDataCountCompleted, mirror
    ''' the export fields in order. Handlers for large exports run synchronously like any other. A
    ''' handler that writes a large result to disk holds up later handlers, and the raising code,
    ''' until the write finishes.
    ''' </summary>
    Public Event GetExportDataCompleted As GetExportDataCompletedEventHandler

    Public Event GetExportDataByJobCompleted As GetExportDataByJobCompletedEventHandler

    Public Event GetExportTemplateDataByIDCompleted As GetExportTemplateDataByIDCompletedEventHandler

    Public Event GetExportXMLDataInByteCompleted As GetExportXMLDataInByteCompletedEventHandler

    Public Event GetExportDataFileNameCompleted As GetExportDataFileNameCompletedEventHandler

    Public Event GetExportDataMeasureddateCompleted As GetExportDataMeasureddateCompletedEventHandler

    Public Event GetExportDataFeaturesMeasuredCompleted As GetExportDataFeaturesMeasuredCompletedEventHandler

    Public Event GetExportDataMeasurementsCompleted As GetExportDataMeasurementsCompletedEventHandler

    Public Event GetCustomMeasurementsCountCompleted As GetCustomMeasurementsCountCompletedEventHandler

    Public Event GetExportDataFeaturesInspecCompleted As GetExportDataFeaturesInspecCompletedEventHandler

    Public Event GetExportDataCountCompleted As GetExportDataCountCompletedEventHandler

    Public Event IsCustomDataSetCompleted As IsCustomDataSetCompletedEventHandler

    Public Event InsertProgramRecordCompleted As InsertProgramRecordCompletedEventHandler

    Public Event GetProgramRecordCompleted As GetProgramRecordCompletedEventHandler

    Public Event InsertDataSetupRecordCompleted As InsertDataSetupRecordCompletedEventHandler

    Public Event GetDataSetupRecordCompleted As GetDataSetupRecordCompletedEventHandler

    Public Event GetDataSetupViewRecordCompleted As GetDataSetupViewRecordCompletedEventHandler

    Public Event GetDataSetupViewChildRecordCompleted As GetDataSetupViewChildRecordCompletedEventHandler

    Public Event GetDataSetupViewParentRecordCompleted As GetDataSetupViewParentRecordCompletedEventHandler

    ''' <summary>
    ''' GetDataSourcedropdownCompleted and GetDataSourcedropdownFilterListCompleted are separate
    ''' events, like the other dropdown events below for devices, parts, templates, suppliers,
    ''' customers, programs, contacts, roles, groups and levels. A combo box filled from one of them
    ''' has to subscribe to that event by its exact name.
    ''' </summary>
    Public Event GetDataSourcedropdownCompleted As GetDataSourcedropdownCompletedEventHandler

    Public Event GetDataSourcedropdownFilterListCompleted As GetDataSourcedropdownFilterListCompletedEventHandler

    Public Event GetDeviceInformationListCompleted As GetDeviceInformationListCompletedEventHandler

    Public Event GetDeviceListCompleted As GetDeviceListCompletedEventHandler

    Public Event InsertDeviceRecordCompleted As InsertDeviceRecordCompletedEventHandler

    Public Event UpdateDeviceRecordCompleted As UpdateDeviceRecordCompletedEventHandler

    Public Event DeleteDeviceRecordCompleted As DeleteDeviceRecordCompletedEventHandler

    Public Event GetDataSetInformationListCompleted As GetDataSetInformationListCompletedEventHandler

    Public Event GetTranslatorInformationListCompleted As GetTranslatorInformationListCompletedEventHandler

    Public Event UpdateTranslatorInfoCompleted As UpdateTranslatorInfoCompletedEventHandler

    Public Event GetTranslatorInfoCompleted As GetTranslatorInfoCompletedEventHandler

    Public Event FindTranslatorListCompleted As FindTranslatorListCompletedEventHandler

    Public Event ActiveDeactiveDcsTranslatorCompleted As ActiveDeactiveDcsTranslatorCompletedEventHandler

    Public Event GetTranslatorextInformationCompleted As GetTranslatorextInformationCompletedEventHandler

    Public Event GetContactInformationListCompleted As GetContactInformationListCompletedEventHandler

    Public Event GetContactUserInformationListCompleted As GetContactUserInformationListCompletedEventHandler

    Public Event GetRoleIdsListCompleted As GetRoleIdsListCompletedEventHandler

    Public Event ReassignContactUserCompleted As ReassignContactUserCompletedEventHandler

    Public Event GetDataSourceRecordCompleted As GetDataSourceRecordCompletedEventHandler

    Public Event GetPartRecordCompleted As GetPartRecordCompletedEventHandler

    Public Event InsertPartRecordCompleted As InsertPartRecordCompletedEventHandler

    Public Event GetDevicedropdownCompleted As GetDevicedropdownCompletedEventHandler

    Public Event GetPartdropdownCompleted As GetPartdropdownCompletedEventHandler

    ''' <summary>
    ''' The data-set record events come as insert, update, inactivate, activate and three retrieval
    ''' variants. Because events are not buffered, a handler attached between two calls hears only
    ''' the second call's completion. The first completion is already gone by then.
    ''' </summary>
    Public Event InsertDatasetRecordCompleted As InsertDatasetRecordCompletedEventHandler

    Public Event UpdateDatasetRecordCompleted As UpdateDatasetRecordCompletedEventHandler

    Public Event InActivateDatasetRecordCompleted As InActivateDatasetRecordCompletedEventHandler

    Public Event ActivateDatasetRecordCompleted As ActivateDatasetRecordCompletedEventHandler

    Public Event GetDataSetRecordCompleted As GetDataSetRecordCompletedEventHandler

    Public Event GetDataSetRecordBySelectionsCompleted As GetDataSetRecordBySelectionsCompletedEventHandler

    Public Event GetDataSetRecordByIDCompleted As GetDataSetRecordByIDCompletedEventHandler

    Public Event GetTemplatesCompleted As GetTemplatesCompletedEventHandler

    Public Event GetNonGdzTemplatesCompleted As GetNonGdzTemplatesCompletedEventHandler

    Public Event GetNonGdzTemplatesCompleteListCompleted As GetNonGdzTemplatesCompleteListCompletedEventHandler

    Public Event GetTemplatedropdownCompleted As GetTemplatedropdownCompletedEventHandler

    Public Event GetSupplierdropdownCompleted As GetSupplierdropdownCompletedEventHandler

    Public Event GetCustomerdropdownCompleted As GetCustomerdropdownCompletedEventHandler

    Public Event GetProgramdropdownCompleted As GetProgramdropdownCompletedEventHandler

    Public Event InsertDatasourceRecordCompleted As InsertDatasourceRecordCompletedEventHandler

    Public Event UpdateDatasourceRecordCompleted As UpdateDatasourceRecordCompletedEventHandler

    Public Event InsertTemplateRecordCompleted As InsertTemplateRecordCompletedEventHandler

    Public Event GetCvsFileNameCompleted As GetCvsFileNameCompletedEventHandler

    Public Event GetPdaFileNameCompleted As GetPdaFileNameCompletedEventHandler

    Public Event GetXmlFileIntegratedXsltCompleted As GetXmlFileIntegratedXsltCompletedEventHandler

    Public Event GetTelvinoFileNameCompleted As GetTelvinoFileNameCompletedEventHandler

    Public Event GetTemplateRecordCompleted As GetTemplateRecordCompletedEventHandler

    Public Event GetTemplateSharedRecordCompleted As GetTemplateSharedRecordCompletedEventHandler

    Public Event GetSearchTemplateRecordCompleted As GetSearchTemplateRecordCompletedEventHandler

    Public Event DeleteDataSetupRecordCompleted As DeleteDataSetupRecordCompletedEventHandler

    Public Event DeleteTemplateRecordCompleted As DeleteTemplateRecordCompletedEventHandler

    Public Event DeleteTemplateVerifyByAutopublishCompleted As DeleteTemplateVerifyByAutopublishCompletedEventHandler

    Public Event VerifyTemplateInAPCompleted As VerifyTemplateInAPCompletedEventHandler

    Public Event GetDataSetupUpdateRecordCompleted As GetDataSetupUpdateRecordCompletedEventHandler

    Public Event UpdateDataSetupUpdateRecordCompleted As UpdateDataSetupUpdateRecordCompletedEventHandler

    Public Event InsertContactRecordCompleted As InsertContactRecordCompletedEventHandler

    Public Event ImportContactsCompleted As ImportContactsCompletedEventHandler

    Public Event GetContactRecordCompleted As GetContactRecordCompletedEventHandler

    Public Event DeleteContactRecordCompleted As DeleteContactRecordCompletedEventHandler

    Public Event GetContactUpdateRecordCompleted As GetContactUpdateRecordCompletedEventHandler

    Public Event UpdateContactUpdateRecordCompleted As UpdateContactUpdateRecordCompletedEventHandler

    Public Event GetContactdropdownCompleted As GetContactdropdownCompletedEventHandler

    Public Event GetRolesdropdownCompleted As GetRolesdropdownCompletedEventHandler

    Public Event GetGroupdropdownCompleted As GetGroupdropdownCompletedEventHandler

    Public Event GetLeveldropdownCompleted As GetLeveldropdownCompletedEventHandler

    ''' <summary>
    ''' The user, menu, license and token events follow their fields one for one.
    ''' LicenseHeartBeatCompleted is an ordinary event like the rest. Each heartbeat completion is
    ''' delivered to whatever handlers are attached at that moment, and is gone once raised.
    ''' </summary>
    Public Event InsertUserRecordCompleted As InsertUserRecordCompletedEventHandler

    Public Event InsertUserBuPerRecordCompleted As InsertUserBuPerRecordCompletedEventHandler

    Public Event GetUserSetupRecordCompleted As GetUserSetupRecordCompletedEventHandler

    Public Event GetUserSearchRecordCompleted As GetUserSearchRecordCompletedEventHandler

    Public Event GetMasterMenuRecordCompleted As GetMasterMenuRecordCompletedEventHandler

    Public Event GetMasterMenuRecordListCompleted As GetMasterMenuRecordListCompletedEventHandler

    Public Event DuplicateUserRecordCompleted As DuplicateUserRecordCompletedEventHandler

    Public Event ChangeUserPasswordCompleted As ChangeUserPasswordCompletedEventHandler

    Public Event GetContactidRecordCompleted As GetContactidRecordCompletedEventHandler

    Public Event GetChildMenuRecordCompleted As GetChildMenuRecordCompletedEventHandler

    Public Event GetRoleCompleted As GetRoleCompletedEventHandler

    Public Event GetLicenseCompleted As GetLicenseCompletedEventHandler

    Public Event LicenseExpireCompleted As LicenseExpireCompletedEventHandler

    Public Event LicenseHeartBeatCompleted As LicenseHeartBeatCompletedEventHandler

    Public Event GetNoOfTokensCompleted As GetNoOfTokensCompletedEventHandler

    Public Event GetNoOfTokensByGroupLevelCompleted As GetNoOfTokensByGroupLevelCompletedEventHandler

    Public Event GetNoOfTokensUsedByGroupLevelCompleted As GetNoOfTokensUsedByGroupLevelCompletedEventHandler

    Public Event GetLastUpdatedTokensCompleted As GetLastUpdatedTokensCompletedEventHandler

    Public Event GetTemplateUpdateRecordCompleted As GetTemplateUpdateRecordCompletedEventHandler

    Public Event UpdateTemplateUpdateRecordCompleted As UpdateTemplateUpdateRecordCompletedEventHandler

    Public Event UpdateDocumentReocrdCompleted As UpdateDocumentReocrdCompletedEventHandler

    Public Event GetPartUpdateRecordCompleted As GetPartUpdateRecordCompletedEventHandler

    Public Event GetPartListByPartIdCompleted As GetPartListByPartIdCompletedEventHandler

    Public Event UpdatePartRecordCompleted As UpdatePartRecordCompletedEventHandler

    Public Event GetProgramUpdateRecordCompleted As GetProgramUpdateRecordCompletedEventHandler

    Public Event UpdateProgramRecordCompleted As UpdateProgramRecordCompletedEventHandler

    Public Event GetPartSearchRecordCompleted As GetPartSearchRecordCompletedEventHandler

    Public Event GetPartSearchListRecordCompleted As GetPartSearchListRecordCompletedEventHandler

    Public Event GetPartSearchListRecordTopNCompleted As GetPartSearchListRecordTopNCompletedEventHandler

    Public Event GetPartSearchListCountCompleted As GetPartSearchListCountCompletedEventHandler

    Public Event InActivatePartRecordCompleted As InActivatePartRecordCompletedEventHandler

    Public Event ActivatePartRecordCompleted As ActivatePartRecordCompletedEventHandler

    Public Event DeleteDatasourceRecordCompleted As DeleteDatasourceRecordCompletedEventHandler

    Public Event DeleteProgramRecordCompleted As DeleteProgramRecordCompletedEventHandler

    Public Event VerifyEligibleDeleteUserCompleted As VerifyEligibleDeleteUserCompletedEventHandler

    Public Event DeleteUserRecordCompleted As DeleteUserRecordCompletedEventHandler

    Public Event DuplicateTemplateRecordCompleted As DuplicateTemplateRecordCompletedEventHandler

    Public Event GetUserUpdateRecordCompleted As GetUserUpdateRecordCompletedEventHandler

    Public Event GetUserBusUnitUpdateRecordCompleted As GetUserBusUnitUpdateRecordCompletedEventHandler

    ''' <summary>
    ''' UpdateUserRecordCompleted pairs with UpdateUserRecordOperationCompleted, the last callback
    ''' field. It closes the 499 paired events, counted from GetDataSourceListByCompanyCompleted to
    ''' here. Adding a new operation in the same way means a new field at the end of the field list
    ''' and a new event at the end of this list, so the two orders stay aligned.
    ''' </summary>
    Public Event UpdateUserRecordCompleted As UpdateUserRecordCompletedEventHandler
End Class

' Client-side proxy for a SOAP web service, built on the framework's SoapHttpClientProtocol, whose
' endpoint address comes from application settings. The constructor sets that address and decides
' whether the proxy sends the caller's default credentials. The shadowing Url and
' UseDefaultCredentials properties keep that decision consistent when the address changes later. A
' private flag, shared by all three, records whether credentials were chosen on purpose or
' automatically. An automatic choice is undone when the address moves from a local one to a remote
' one, while a deliberate choice is kept. The class also declares a set of completion events for
' callers that subscribe to operation results.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' MyBase.New must run first so the base protocol exists before Url is assigned. The assignment
    ''' goes through the shadowing setter, which at that point sees the base default address and the
    ''' flag's default of False.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.brisaDex_TelvinoWebServices_TelvinoInterface
        ' When the check reports the address as local, default credentials are switched on
        ' automatically. The assignment below goes through the shadowing setter, which sets the
        ' flag to True, so the flag must be cleared after it. Swapping the two lines would leave
        ' the automatic choice looking explicit.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local address, the base credentials default is kept and the flag is set,
            ' so later Url changes never alter UseDefaultCredentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows rather than overrides, so this logic runs only when the object is used through this
    ''' type. Code holding it as the base type sets the base property directly and skips the
    ''' credentials check.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Credentials are turned off only when all three conditions hold: the current address
            ' is local, credentials were set automatically, and the new address is not local.
            ' Example: constructed with a local address (credentials on, flag False), then given a
            ' remote address, credentials go off. If the caller had set UseDefaultCredentials
            ' earlier, the flag is True and nothing changes.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' This writes to MyBase directly so the flag stays False. Going through the
                ' shadowing property would mark the choice as explicit and block later automatic
                ' changes.
                MyBase.UseDefaultCredentials = false
            End If
            ' The condition above reads MyBase.Url before this assignment, so it compares the old
            ' address with the new one.
            MyBase.Url = value
        End Set
    End Property
    
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any assignment by a caller, even of the value already held, marks the setting as
            ' deliberate, so later Url changes leave it alone.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Each completion event is typed by its own handler delegate, so a subscriber attaches a
    ''' handler whose signature matches that particular operation.
    ''' </summary>
    Public Event GetBusinessIdExpDateCompleted As GetBusinessIdExpDateCompletedEventHandler
    
    Public Event GetBussinesListByGroupIDCompleted As GetBussinesListByGroupIDCompletedEventHandler
    
    Public Event GetSupplierListByGroupIDCompleted As GetSupplierListByGroupIDCompletedEventHandler
    
    Public Event GetCustomerListByGroupIDCompleted As GetCustomerListByGroupIDCompletedEventHandler
    
    Public Event GetProgramListByGroupIDCompleted As GetProgramListByGroupIDCompletedEventHandler
    
    Public Event CheckCustomHlcSetupForDatasourceCompleted As CheckCustomHlcSetupForDatasourceCompletedEventHandler
    
    Public Event UpdateHlcStdConfigCompleted As UpdateHlcStdConfigCompletedEventHandler
    
    Public Event IsStdHlcIncludedCompleted As IsStdHlcIncludedCompletedEventHandler
    
    Public Event UpdateContactByGroupIDCompleted As UpdateContactByGroupIDCompletedEventHandler
    
    Public Event GetContactListByGroupCompleted As GetContactListByGroupCompletedEventHandler
    
    Public Event GetSummaryReportTypeListCompleted As GetSummaryReportTypeListCompletedEventHandler
    
    Public Event UpdateSummaryReportTypeCompleted As UpdateSummaryReportTypeCompletedEventHandler
    
    Public Event AddSummaryReportTypeCompleted As AddSummaryReportTypeCompletedEventHandler
    
    Public Event DeactivateSummaryReportTypeCompleted As DeactivateSummaryReportTypeCompletedEventHandler
    
    Public Event GetPrevSatelliteSessionCompleted As GetPrevSatelliteSessionCompletedEventHandler
    
    Public Event GetAllBatchIDByDataSetIDCompleted As GetAllBatchIDByDataSetIDCompletedEventHandler
    
    Public Event InsertExceptionReviewCompleted As InsertExceptionReviewCompletedEventHandler
    
    Public Event GetResolutionListCompleted As GetResolutionListCompletedEventHandler
    
    Public Event GetBatchIDListIncludeGlobalAndByDataSetIDCompleted As GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventHandler
    
    Public Event GetXMLDataBySQLQueryCompleted As GetXMLDataBySQLQueryCompletedEventHandler
    
    Public Event GetSearchDataSetupViewRecordNewCompleted As GetSearchDataSetupViewRecordNewCompletedEventHandler
    
    Public Event GetManageMeasListCompleted As GetManageMeasListCompletedEventHandler
    
    Public Event ActivateBussinesRecordCompleted As ActivateBussinesRecordCompletedEventHandler
    
    Public Event ActivateCompanyRecordCompleted As ActivateCompanyRecordCompletedEventHandler
    
    Public Event ActivateCustomerRecordCompleted As ActivateCustomerRecordCompletedEventHandler
    
    Public Event ActivateProgramRecordCompleted As ActivateProgramRecordCompletedEventHandler
    
    Public Event ActivateDataSetupRecordCompleted As ActivateDataSetupRecordCompletedEventHandler
    
    Public Event DeleteNominalForDatasetCompleted As DeleteNominalForDatasetCompletedEventHandler
    
    Public Event GetExportDataBatchDownLoadCompleted As GetExportDataBatchDownLoadCompletedEventHandler
    
    Public Event UpdateDataSourcePermForDataSourceCompleted As UpdateDataSourcePermForDataSourceCompletedEventHandler
    
    Public Event GetDataSetDeviceDetailInformationListCompleted As GetDataSetDeviceDetailInformationListCompletedEventHandler
    
    Public Event SetDatapullSessionsCompleted As SetDatapullSessionsCompletedEventHandler
    
    Public Event GetAtransLogReportCompleted As GetAtransLogReportCompletedEventHandler
    
    Public Event ActivateDatasourceRecordCompleted As ActivateDatasourceRecordCompletedEventHandler
    
    Public Event ActivateTemplateRecordCompleted As ActivateTemplateRecordCompletedEventHandler
    
    Public Event GetAuxListCompleted As GetAuxListCompletedEventHandler
    
    Public Event GetAuxValuesCompleted As GetAuxValuesCompletedEventHandler
    
    Public Event SendGroupEmailCompleted As SendGroupEmailCompletedEventHandler
    
    Public Event GetExportDataByMeasXMLCompleted As GetExportDataByMeasXMLCompletedEventHandler
    
    Public Event GetBinCreationCompleted As GetBinCreationCompletedEventHandler
    
    Public Event GetDPSessionFileCompleted As GetDPSessionFileCompletedEventHandler
    
    Public Event IsDatasetUsedInHlcCompleted As IsDatasetUsedInHlcCompletedEventHandler
    
    Public Event IsDatasetUsedInSummaryStatsCompleted As IsDatasetUsedInSummaryStatsCompletedEventHandler
    
    Public Event SendEmailForFileUploadCompleted As SendEmailForFileUploadCompletedEventHandler
    
    Public Event SendSMSForFileUploadCompleted As SendSMSForFileUploadCompletedEventHandler
    
    Public Event SendEmailDPFailureCompleted As SendEmailDPFailureCompletedEventHandler
    
    Public Event IsPendingFilesCompleted As IsPendingFilesCompletedEventHandler
    
    Public Event AddFileUploadCompleted As AddFileUploadCompletedEventHandler
    
    Public Event GetErrorCountBetweenIntervalCompleted As GetErrorCountBetweenIntervalCompletedEventHandler
    
    Public Event GetLicenseNumOfTokensCompleted As GetLicenseNumOfTokensCompletedEventHandler
    
    Public Event VerifyEligibleActivateUserCompleted As VerifyEligibleActivateUserCompletedEventHandler
    
    Public Event ActivateUserRecordCompleted As ActivateUserRecordCompletedEventHandler
    
    Public Event GetDeactivatedUserSetupRecordCompleted As GetDeactivatedUserSetupRecordCompletedEventHandler
    
    Public Event GetUserSearchDeactivatedRecordCompleted As GetUserSearchDeactivatedRecordCompletedEventHandler
    
    Public Event GetMeasureDataLastNCompleted As GetMeasureDataLastNCompletedEventHandler
    
    Public Event VerifyEncryptTokenCompleted As VerifyEncryptTokenCompletedEventHandler
    
    Public Event UpdateEncryptTokenCompleted As UpdateEncryptTokenCompletedEventHandler
    
    Public Event SetBusinessIDsCompleted As SetBusinessIDsCompletedEventHandler
    
End Class

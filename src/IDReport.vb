' Data holders for an ID report, shaped for XmlSerializer and marked Serializable. An IDReportPart
' names a part and carries an array of IDReportDataSetInformation wrappers, each holding one
' IDReportDataSet row of status text and counts; IDataReportPartInformation wraps one IDReportPart
' in turn. Each property just stores and returns its field, so filling the objects needs no
' particular order, and any level left unset is Nothing. No member of IDReportDataSet is numeric
' or a date: IDs, dates, counts and statuses are all strings, passed through without parsing.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

#Region "ID Report"

''' <summary>
''' The IDReportDataSet is a Web Services Entity Model Class
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class IDReportDataSet
    ''' <summary>
    ''' Set-up and data-set IDs are text, so "007" and "7" stay distinct and no numeric range
    ''' applies; comparing them numerically needs an explicit conversion.
    ''' </summary>
    Private iDReportDataSetIDField As String
    Private iDReportDataSetupIDField As String
    ''' <summary>
    ''' Dates kept as text carry whatever format the setter used; a string comparison orders two of
    ''' them by date only when both share a fixed year-first format such as yyyy-MM-dd.
    ''' </summary>
    Private iDReportLastNomDateField As String
    Private iDReportLastActDateField As String
    ''' <summary>
    ''' This value and NoOfTemplates are separate fields; nothing keeps them equal.
    ''' </summary>
    Private iDReportNumTelvinoTemplateField As String
    Private iDReportDataSetNameField As String
    ''' <summary>
    ''' Samples is text as well; "100" sorts before "99" as a string, so convert before sorting.
    ''' </summary>
    Private samplesField As String
    ''' <summary>
    ''' Four separate status strings with no fixed set of values; each changes only when its own
    ''' setter runs.
    ''' </summary>
    Private datasetStatusField As String
    Private datasetupStatusField As String
    ''' <summary>
    ''' DataPullNomStatus and DataPullActStatus are independent strings; nothing ties either to
    ''' NominalPending or ActualPending.
    ''' </summary>
    Private dataPullNomStatusField As String
    Private dataPullActStatusField As String
    ''' <summary>
    ''' Counts are strings and default to Nothing, not 0, so an unset count is left out of the XML
    ''' instead of being sent as zero.
    ''' </summary>
    Private noOfTemplatesField As String
    Private noOfAutopublishesField As String
    Private noOfUpdateStatsField As String
    Private noOfSumStatsField As String
    Private noOfNominalsField As String
    ''' <summary>
    ''' Error text for this row; the ErrorMessage on IDReportPart is a separate field, so a row
    ''' error does not reach the part.
    ''' </summary>
    Private dataSetErrorMessageField As String
    ''' <summary>
    ''' Device name is free text; nothing checks it against any list of devices.
    ''' </summary>
    Private deviceNameField As String
    ''' <summary>
    ''' Separate from NoOfUpdateStats; nothing relates the number of runs to the number of update
    ''' stats.
    ''' </summary>
    Private numUpdateStatsRunsField As String
    Private translatorField As String
    ''' <summary>
    ''' Pending values are text too; nothing here interprets them as flags or counts.
    ''' </summary>
    Private nominalPendingField As String
    Private actualPendingField As String

    Public Property IDReportDataSetID() As String
        Get
            Return Me.iDReportDataSetIDField
        End Get
        Set(value As String)
            Me.iDReportDataSetIDField = value
        End Set
    End Property

    Public Property IDReportDataSetupID() As String
        Get
            Return Me.iDReportDataSetupIDField
        End Get
        Set(value As String)
            Me.iDReportDataSetupIDField = value
        End Set
    End Property

    Public Property IDReportLastNomDate() As String
        Get
            Return Me.iDReportLastNomDateField
        End Get
        Set(value As String)
            Me.iDReportLastNomDateField = value
        End Set
    End Property

    Public Property IDReportLastActDate() As String
        Get
            Return Me.iDReportLastActDateField
        End Get
        Set(value As String)
            Me.iDReportLastActDateField = value
        End Set
    End Property

    Public Property IDReportNumTelvinoTemplate() As String
        Get
            Return Me.iDReportNumTelvinoTemplateField
        End Get
        Set(value As String)
            Me.iDReportNumTelvinoTemplateField = value
        End Set
    End Property

    Public Property IDReportDataSetName() As String
        Get
            Return Me.iDReportDataSetNameField
        End Get
        Set(value As String)
            Me.iDReportDataSetNameField = value
        End Set
    End Property

    Public Property Samples() As String
        Get
            Return Me.samplesField
        End Get
        Set(value As String)
            Me.samplesField = value
        End Set
    End Property

    Public Property DatasetStatus() As String
        Get
            Return Me.datasetStatusField
        End Get
        Set(value As String)
            Me.datasetStatusField = value
        End Set
    End Property

    Public Property DatasetupStatus() As String
        Get
            Return Me.datasetupStatusField
        End Get
        Set(value As String)
            Me.datasetupStatusField = value
        End Set
    End Property

    Public Property DataPullNomStatus() As String
        Get
            Return Me.dataPullNomStatusField
        End Get
        Set(value As String)
            Me.dataPullNomStatusField = value
        End Set
    End Property

    Public Property DataPullActStatus() As String
        Get
            Return Me.dataPullActStatusField
        End Get
        Set(value As String)
            Me.dataPullActStatusField = value
        End Set
    End Property

    Public Property NoOfTemplates() As String
        Get
            Return Me.noOfTemplatesField
        End Get
        Set(value As String)
            Me.noOfTemplatesField = value
        End Set
    End Property

    Public Property NoOfAutopublishes() As String
        Get
            Return Me.noOfAutopublishesField
        End Get
        Set(value As String)
            Me.noOfAutopublishesField = value
        End Set
    End Property

    Public Property NoOfUpdateStats() As String
        Get
            Return Me.noOfUpdateStatsField
        End Get
        Set(value As String)
            Me.noOfUpdateStatsField = value
        End Set
    End Property

    Public Property NoOfSumStats() As String
        Get
            Return Me.noOfSumStatsField
        End Get
        Set(value As String)
            Me.noOfSumStatsField = value
        End Set
    End Property

    Public Property NoOfNominals() As String
        Get
            Return Me.noOfNominalsField
        End Get
        Set(value As String)
            Me.noOfNominalsField = value
        End Set
    End Property

    Public Property DataSetErrorMessage() As String
        Get
            Return Me.dataSetErrorMessageField
        End Get
        Set(value As String)
            Me.dataSetErrorMessageField = value
        End Set
    End Property

    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set(value As String)
            Me.deviceNameField = value
        End Set
    End Property

    Public Property NumUpdateStatsRuns() As String
        Get
            Return Me.numUpdateStatsRunsField
        End Get
        Set(value As String)
            Me.numUpdateStatsRunsField = value
        End Set
    End Property

    Public Property Translator() As String
        Get
            Return Me.translatorField
        End Get
        Set(value As String)
            Me.translatorField = value
        End Set
    End Property

    Public Property NominalPending() As String
        Get
            Return Me.nominalPendingField
        End Get
        Set(value As String)
            Me.nominalPendingField = value
        End Set
    End Property

    Public Property ActualPending() As String
        Get
            Return Me.actualPendingField
        End Get
        Set(value As String)
            Me.actualPendingField = value
        End Set
    End Property
End Class
''' <summary>
''' DataSetInformation class will return as list DataSet Info object
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class IDReportDataSetInformation
    ''' <summary>
    ''' Holds one IDReportDataSet by reference; IDReportPart.DataSetList is an array of these, so
    ''' each row adds one XML level.
    ''' </summary>
    Private sponserIDReportDataSetField As IDReportDataSet

    ''' <summary>
    ''' Nothing on a new wrapper, so loops over DataSetList must check each element and its inner
    ''' row before reading fields.
    ''' </summary>
    Public Property SponserIDReportDataSet() As IDReportDataSet
        Get
            Return Me.sponserIDReportDataSetField
        End Get
        Set(value As IDReportDataSet)
            Me.sponserIDReportDataSetField = value
        End Set
    End Property

End Class
''' <summary>
''' IDReportPart
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class IDReportPart
    ''' <summary>
    ''' Report and part IDs are Long, defaulting to 0; unlike the string IDs in IDReportDataSet,
    ''' these compare numerically.
    ''' </summary>
    Private iDReportIDField As Long
    Private iDReportPartIDField As Long
    ''' <summary>
    ''' Stored as given, with no check for Nothing or empty.
    ''' </summary>
    Private iDReportPartNameField As String
    Private errorMessageField As String
    ''' <summary>
    ''' Array of row wrappers; while Nothing it is omitted from the XML, and the setter keeps the
    ''' caller's array itself, so later changes to its elements show here.
    ''' </summary>
    Private dataSetListField As IDReportDataSetInformation()

    Public Property IDReportID() As Long
        Get
            Return Me.iDReportIDField
        End Get
        Set(value As Long)
            Me.iDReportIDField = value
        End Set
    End Property

    Public Property IDReportPartID() As Long
        Get
            Return Me.iDReportPartIDField
        End Get
        Set(value As Long)
            Me.iDReportPartIDField = value
        End Set
    End Property

    Public Property IDReportPartName() As String
        Get
            Return Me.iDReportPartNameField
        End Get
        Set(value As String)
            Me.iDReportPartNameField = value
        End Set
    End Property

    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set(value As String)
            Me.errorMessageField = value
        End Set
    End Property

    ''' <summary>
    ''' Arrays cannot grow, so adding a data set means building a longer array and assigning it
    ''' here.
    ''' </summary>
    Public Property DataSetList() As IDReportDataSetInformation()
        Get
            Return Me.dataSetListField
        End Get
        Set(value As IDReportDataSetInformation())
            Me.dataSetListField = value
        End Set
    End Property
End Class
''' <summary>
''' contains list of IDReportPart(IDReportPartInfo)
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class IDataReportPartInformation
    ''' <summary>
    ''' Wraps one IDReportPart by reference, so edits through either reference are visible to both;
    ''' the property is Nothing until set.
    ''' </summary>
    Private sponserIDReportPartField As IDReportPart

    Public Property SponserIDReportPart() As IDReportPart
        Get
            Return Me.sponserIDReportPartField
        End Get
        Set(value As IDReportPart)
            Me.sponserIDReportPartField = value
        End Set
    End Property
End Class

#End Region

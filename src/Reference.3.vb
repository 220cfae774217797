' Defines plain data classes that carry dashboard report settings, report-type and report-by
' lookups, archive-or-delete records with deleted-row counts, measurement and feature nominals,
' events and HL report rows as XML in the namespace set on each type. Each class is only private
' fields behind public read/write properties with no logic, so XmlSerializer maps every property
' to an element of the same name, and the binary serializer enabled by Serializable works from the
' private fields instead. Most payload classes are paired with a wrapper class whose single
' property holds one payload instance, and ReportByType also nests an array of ActualReportValue.
' Every payload class except ActualReportValue has an ErrorMessage string, giving a slot for
' failure text beside the data. Nothing validates values or links one class to another, so callers
' fill objects, serialize them and check what they read back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds one dashboard report definition as flat fields: an identity and display strings, filter
''' settings (a filter type, a start/end date range and two last-N counts), trigger, output and
''' e-mail group settings, a keep-last-N count, a contact name and a record date/time. Value-type
''' members are never absent from the XML: an unset Integer is written as 0 and an unset Date as
''' 0001-01-01T00:00:00, so a reader cannot tell "not set" from a real zero or minimum date without
''' some agreed convention.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DashboardReportParameters
    
    ''' <summary>
    ''' Stored as a 64-bit Long, unlike the Integer IDs further down, so an ID above 2,147,483,647
    ''' fits here but would not fit DBRTriggerID, DBROutputID or DBREmailGroupID; keep the type
    ''' matched to whatever supplies the value.
    ''' </summary>
    Private dBRIdField As Long
    
    Private dBRNameField As String
    
    Private dBRDescriptionField As String
    
    ''' <summary>
    ''' DBRImage, DBRTblName, DBReportBy, DBRValue and DBRMacro are free strings with no length or
    ''' format check; a string left as Nothing is omitted from the XML rather than written as an
    ''' empty element.
    ''' </summary>
    Private dBRImageField As String
    
    Private dBRTblNameField As String
    
    Private dBReportByField As String
    
    Private dBRValueField As String
    
    Private dBRMacroField As String
    
    Private dBReportTypeField As String
    
    ''' <summary>
    ''' The filter mode is a bare Integer with no enumeration; nothing in this class ties it to
    ''' whether the date range or the last-N counts apply, so all of those filter fields are
    ''' serialized whichever mode is chosen.
    ''' </summary>
    Private dBRFilterTypeField As Integer
    
    ''' <summary>
    ''' Date is a value type, so a new object holds Date.MinValue (0001-01-01 00:00:00) here and in
    ''' DBREndDate; the setters never check that the start falls on or before the end, so a range
    ''' such as start 2 March, end 1 March is stored unchanged.
    ''' </summary>
    Private dBRStartDateField As Date
    
    Private dBREndDateField As Date
    
    ''' <summary>
    ''' Both last-N counts default to 0 and accept negative values, because their setters store any
    ''' Integer they are given.
    ''' </summary>
    Private dBRLastNSamplesField As Integer
    
    Private dBRLastNDaysField As Integer
    
    ''' <summary>
    ''' The trigger and output settings each pair an Integer ID with a free-text value string, and
    ''' the e-mail group has only an ID; the ID and its text are stored independently and nothing
    ''' keeps them consistent.
    ''' </summary>
    Private dBRTriggerIDField As Integer
    
    Private dBRTriggerValueField As String
    
    ''' <summary>
    ''' DBRTStatus, DBRSingleSession and DBRCreateNew are plain Integers rather than Booleans, so a
    ''' value such as 2 or -1 is stored and serialized exactly as set.
    ''' </summary>
    Private dBRTStatusField As Integer
    
    Private dBRSingleSessionField As Integer
    
    Private dBROutputIDField As Integer
    
    Private dBROutputValueField As String
    
    Private dBREmailGroupIDField As Integer
    
    Private dBRCreateNewField As Integer
    
    ''' <summary>
    ''' Only a stored count: this class removes nothing, so the value has an effect only in code
    ''' that reads it back.
    ''' </summary>
    Private dBRKeepLastNReportsField As Integer
    
    Private contactNameField As String
    
    ''' <summary>
    ''' The setter does not normalize the Date's Kind (Local, Utc or Unspecified), so the same clock
    ''' time can be read differently after the object crosses between machines in different time
    ''' zones.
    ''' </summary>
    Private dBRRecordDateTimeField As Date
    
    Private dBRAutopublishIDField As Integer
    
    ''' <summary>
    ''' Holds failure text next to the data instead of an exception; an object can carry filled data
    ''' fields and a non-empty ErrorMessage together, so a caller has to check this field explicitly
    ''' rather than infer success from the other values.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Property names become XML element names because no XmlElement attribute renames them, so
    ''' renaming DBRId or any property below changes the wire format; renaming only a private field
    ''' leaves the XML alone but changes what the binary serializer writes.
    ''' </summary>
    Public Property DBRId() As Long
        Get
            ' Getters and setters throughout the file only read or write their backing field, with
            ' no validation, change notification or locking; in a 32-bit process a Long such as
            ' this one can even be read half-updated while another thread writes it.
            Return Me.dBRIdField
        End Get
        Set
            Me.dBRIdField = value
        End Set
    End Property
    
    Public Property DBRName() As String
        Get
            Return Me.dBRNameField
        End Get
        Set
            Me.dBRNameField = value
        End Set
    End Property
    
    Public Property DBRDescription() As String
        Get
            Return Me.dBRDescriptionField
        End Get
        Set
            Me.dBRDescriptionField = value
        End Set
    End Property
    
    Public Property DBRImage() As String
        Get
            Return Me.dBRImageField
        End Get
        Set
            Me.dBRImageField = value
        End Set
    End Property
    
    Public Property DBRTblName() As String
        Get
            Return Me.dBRTblNameField
        End Get
        Set
            Me.dBRTblNameField = value
        End Set
    End Property
    
    Public Property DBReportBy() As String
        Get
            Return Me.dBReportByField
        End Get
        Set
            Me.dBReportByField = value
        End Set
    End Property
    
    Public Property DBRValue() As String
        Get
            Return Me.dBRValueField
        End Get
        Set
            Me.dBRValueField = value
        End Set
    End Property
    
    Public Property DBRMacro() As String
        Get
            Return Me.dBRMacroField
        End Get
        Set
            Me.dBRMacroField = value
        End Set
    End Property
    
    Public Property DBReportType() As String
        Get
            Return Me.dBReportTypeField
        End Get
        Set
            Me.dBReportTypeField = value
        End Set
    End Property
    
    Public Property DBRFilterType() As Integer
        Get
            Return Me.dBRFilterTypeField
        End Get
        Set
            Me.dBRFilterTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new Date replaces the stored value entirely; there is no separate time-of-day
    ''' field, so any time part set here travels with the date.
    ''' </summary>
    Public Property DBRStartDate() As Date
        Get
            Return Me.dBRStartDateField
        End Get
        Set
            Me.dBRStartDateField = value
        End Set
    End Property
    
    Public Property DBREndDate() As Date
        Get
            Return Me.dBREndDateField
        End Get
        Set
            Me.dBREndDateField = value
        End Set
    End Property
    
    Public Property DBRLastNSamples() As Integer
        Get
            Return Me.dBRLastNSamplesField
        End Get
        Set
            Me.dBRLastNSamplesField = value
        End Set
    End Property
    
    Public Property DBRLastNDays() As Integer
        Get
            Return Me.dBRLastNDaysField
        End Get
        Set
            Me.dBRLastNDaysField = value
        End Set
    End Property
    
    Public Property DBRTriggerID() As Integer
        Get
            Return Me.dBRTriggerIDField
        End Get
        Set
            Me.dBRTriggerIDField = value
        End Set
    End Property
    
    Public Property DBRTriggerValue() As String
        Get
            Return Me.dBRTriggerValueField
        End Get
        Set
            Me.dBRTriggerValueField = value
        End Set
    End Property
    
    Public Property DBRTStatus() As Integer
        Get
            Return Me.dBRTStatusField
        End Get
        Set
            Me.dBRTStatusField = value
        End Set
    End Property
    
    Public Property DBRSingleSession() As Integer
        Get
            Return Me.dBRSingleSessionField
        End Get
        Set
            Me.dBRSingleSessionField = value
        End Set
    End Property
    
    Public Property DBROutputID() As Integer
        Get
            Return Me.dBROutputIDField
        End Get
        Set
            Me.dBROutputIDField = value
        End Set
    End Property
    
    Public Property DBROutputValue() As String
        Get
            Return Me.dBROutputValueField
        End Get
        Set
            Me.dBROutputValueField = value
        End Set
    End Property
    
    Public Property DBREmailGroupID() As Integer
        Get
            Return Me.dBREmailGroupIDField
        End Get
        Set
            Me.dBREmailGroupIDField = value
        End Set
    End Property
    
    Public Property DBRCreateNew() As Integer
        Get
            Return Me.dBRCreateNewField
        End Get
        Set
            Me.dBRCreateNewField = value
        End Set
    End Property
    
    Public Property DBRKeepLastNReports() As Integer
        Get
            Return Me.dBRKeepLastNReportsField
        End Get
        Set
            Me.dBRKeepLastNReportsField = value
        End Set
    End Property
    
    Public Property ContactName() As String
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
        End Set
    End Property
    
    Public Property DBRRecordDateTime() As Date
        Get
            Return Me.dBRRecordDateTimeField
        End Get
        Set
            Me.dBRRecordDateTimeField = value
        End Set
    End Property
    
    Public Property DBRAutopublishID() As Integer
        Get
            Return Me.dBRAutopublishIDField
        End Get
        Set
            Me.dBRAutopublishIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No class in this file sets ErrorMessage itself; it stays Nothing, and absent from the XML,
    ''' until some caller assigns text to it.
    ''' </summary>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one DashboardReportParameters so it travels as a nested element; a new wrapper holds
''' Nothing, and XmlSerializer omits a null child element, so the reader gets a wrapper whose
''' DBReportParameters is Nothing rather than an empty parameter object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DBReportInformation
    
    ''' <summary>
    ''' The wrapper keeps a reference, not a copy: changing the parameter object after assigning it
    ''' here also changes what this wrapper serializes.
    ''' </summary>
    Private dBReportParametersField As DashboardReportParameters
    
    Public Property DBReportParameters() As DashboardReportParameters
        Get
            Return Me.dBReportParametersField
        End Get
        Set
            Me.dBReportParametersField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one report type with an Integer identifier, a display name and a LastN count; LastN
''' reads 0 until set, and all three data fields are serialized even when only ErrorMessage carries
''' meaning.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ReportType
    
    Private reportTypeIDField As Integer
    
    Private reportTypeNameField As String
    
    ''' <summary>
    ''' Any Integer is accepted, including 0 and negative values; nothing here relates this count to
    ''' DBRLastNSamples or DBRLastNDays in DashboardReportParameters.
    ''' </summary>
    Private lastNField As Integer
    
    Private errorMessageField As String
    
    Public Property ReportTypeID() As Integer
        Get
            Return Me.reportTypeIDField
        End Get
        Set
            Me.reportTypeIDField = value
        End Set
    End Property
    
    Public Property ReportTypeName() As String
        Get
            Return Me.reportTypeNameField
        End Get
        Set
            Me.reportTypeNameField = value
        End Set
    End Property
    
    Public Property LastN() As Integer
        Get
            Return Me.lastNField
        End Get
        Set
            Me.lastNField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' The same single-member wrapper pattern as DBReportInformation, here for ReportType; the child
''' element is named ReportType after the property, which happens to match the type's name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ReportTypeInformation
    
    Private reportTypeField As ReportType
    
    Public Property ReportType() As ReportType
        Get
            Return Me.reportTypeField
        End Get
        Set
            Me.reportTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' The smallest class here, with one string and no ErrorMessage; in this file it serves as the
''' element type of ReportByType.SelectValueList, so each list entry is one string value in its own
''' object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ActualReportValue
    
    ''' <summary>
    ''' Kept as a String whatever kind of data it represents, so numbers or dates pass through as
    ''' text and must be parsed by whoever reads them.
    ''' </summary>
    Private reportValueField As String
    
    Public Property ReportValue() As String
        Get
            Return Me.reportValueField
        End Get
        Set
            Me.reportValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one report-by option: an identifier, a name, an associated table and value, a
''' description, an Integer status, an error message and the list of selectable values. It is the
''' only class here with an array member, so its XML is the only one whose size grows with the data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ReportByType
    
    Private reportByIDField As Integer
    
    Private reportByNameField As String
    
    Private reportAssociatedTableField As String
    
    Private reportAssociatedValueField As String
    
    Private reportDescriptionField As String
    
    ''' <summary>
    ''' A plain Integer status; any value is stored and sent, and nothing in the class gives it a
    ''' range.
    ''' </summary>
    Private reportStatusField As Integer
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' An array, not a list, so adding a value means allocating a new, larger array. The getter
    ''' returns this same array, so changes a caller makes to its elements change this object as
    ''' well. XmlSerializer writes it as a SelectValueList element with one ActualReportValue child
    ''' per entry: three entries give three children, an empty array gives an empty SelectValueList
    ''' element, and Nothing omits the element.
    ''' </summary>
    Private selectValueListField() As ActualReportValue
    
    Public Property ReportByID() As Integer
        Get
            Return Me.reportByIDField
        End Get
        Set
            Me.reportByIDField = value
        End Set
    End Property
    
    Public Property ReportByName() As String
        Get
            Return Me.reportByNameField
        End Get
        Set
            Me.reportByNameField = value
        End Set
    End Property
    
    Public Property ReportAssociatedTable() As String
        Get
            Return Me.reportAssociatedTableField
        End Get
        Set
            Me.reportAssociatedTableField = value
        End Set
    End Property
    
    Public Property ReportAssociatedValue() As String
        Get
            Return Me.reportAssociatedValueField
        End Get
        Set
            Me.reportAssociatedValueField = value
        End Set
    End Property
    
    Public Property ReportDescription() As String
        Get
            Return Me.reportDescriptionField
        End Get
        Set
            Me.reportDescriptionField = value
        End Set
    End Property
    
    Public Property ReportStatus() As Integer
        Get
            Return Me.reportStatusField
        End Get
        Set
            Me.reportStatusField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Nothing is allowed and differs from an empty array; code that loops over
    ''' SelectValueList must check for Nothing first, since a deserialized object whose XML lacked
    ''' the element leaves it Nothing.
    ''' </summary>
    Public Property SelectValueList() As ActualReportValue()
        Get
            Return Me.selectValueListField
        End Get
        Set
            Me.selectValueListField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one ReportByType, giving the chain ReportInformation, ReportByType, SelectValueList,
''' ActualReportValue, ReportValue; any level can be Nothing, so walk it with a check at every step.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ReportInformation
    
    Private reportByTypeField As ReportByType
    
    Public Property ReportByType() As ReportByType
        Get
            Return Me.reportByTypeField
        End Get
        Set
            Me.reportByTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one archive-or-delete record: Long identifiers for the load, header, data set and batch,
''' an archive name and description, a from/to date range, a mode string, a user name, a report-only
''' flag, a load-or-sequence-date string and three Long counts of deleted rows. Input-looking and
''' result-looking fields sit side by side with no separation, and the counts read 0 until something
''' sets them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteTracefield
    
    ''' <summary>
    ''' The Long identifiers here (ArchiveLodID, HeaderID, Dataset_ID and BatchID) default to 0,
    ''' which a reader cannot tell apart from an identifier that really is 0.
    ''' </summary>
    Private archiveLodIDField As Long
    
    Private headerIDField As Long
    
    Private dataset_IDField As Long
    
    Private archiveNameField As String
    
    Private archiveDescriptionField As String
    
    ''' <summary>
    ''' The range is two independent Dates defaulting to 0001-01-01; nothing keeps FromDate at or
    ''' before ToDate, and whether the end is inclusive is left to the code that uses them.
    ''' </summary>
    Private fromDateField As Date
    
    Private toDateField As Date
    
    ''' <summary>
    ''' The mode is free text, not an enumeration; the setter accepts any string, including Nothing,
    ''' which XmlSerializer then leaves out of the output.
    ''' </summary>
    Private archiveOrDeleteField As String
    
    Private userNameField As String
    
    ''' <summary>
    ''' The three counts are Long, so totals beyond 2,147,483,647 rows fit without overflow.
    ''' </summary>
    Private deletedMeasDataCountField As Long
    
    Private deletedAuxValueCountField As Long
    
    Private deletedTraceFieldCountField As Long
    
    ''' <summary>
    ''' An Integer flag rather than a Boolean, so any value, not just 0 or 1, is stored and
    ''' serialized as given.
    ''' </summary>
    Private reportOnlyField As Integer
    
    ''' <summary>
    ''' A String rather than a Date, unlike FromDate and ToDate, so its content passes through with
    ''' no date parsing and no time-zone Kind attached.
    ''' </summary>
    Private deleteLoadOrSequenceDateField As String
    
    Private batchIDField As Long
    
    Private errorMessageField As String
    
    Public Property ArchiveLodID() As Long
        Get
            Return Me.archiveLodIDField
        End Get
        Set
            Me.archiveLodIDField = value
        End Set
    End Property
    
    Public Property HeaderID() As Long
        Get
            Return Me.headerIDField
        End Get
        Set
            Me.headerIDField = value
        End Set
    End Property
    
    Public Property Dataset_ID() As Long
        Get
            Return Me.dataset_IDField
        End Get
        Set
            Me.dataset_IDField = value
        End Set
    End Property
    
    Public Property ArchiveName() As String
        Get
            Return Me.archiveNameField
        End Get
        Set
            Me.archiveNameField = value
        End Set
    End Property
    
    Public Property ArchiveDescription() As String
        Get
            Return Me.archiveDescriptionField
        End Get
        Set
            Me.archiveDescriptionField = value
        End Set
    End Property
    
    Public Property FromDate() As Date
        Get
            Return Me.fromDateField
        End Get
        Set
            Me.fromDateField = value
        End Set
    End Property
    
    Public Property ToDate() As Date
        Get
            Return Me.toDateField
        End Get
        Set
            Me.toDateField = value
        End Set
    End Property
    
    Public Property ArchiveOrDelete() As String
        Get
            Return Me.archiveOrDeleteField
        End Get
        Set
            Me.archiveOrDeleteField = value
        End Set
    End Property
    
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property
    
    Public Property DeletedMeasDataCount() As Long
        Get
            Return Me.deletedMeasDataCountField
        End Get
        Set
            Me.deletedMeasDataCountField = value
        End Set
    End Property
    
    Public Property DeletedAuxValueCount() As Long
        Get
            Return Me.deletedAuxValueCountField
        End Get
        Set
            Me.deletedAuxValueCountField = value
        End Set
    End Property
    
    Public Property DeletedTraceFieldCount() As Long
        Get
            Return Me.deletedTraceFieldCountField
        End Get
        Set
            Me.deletedTraceFieldCountField = value
        End Set
    End Property
    
    Public Property ReportOnly() As Integer
        Get
            Return Me.reportOnlyField
        End Get
        Set
            Me.reportOnlyField = value
        End Set
    End Property
    
    Public Property DeleteLoadOrSequenceDate() As String
        Get
            Return Me.deleteLoadOrSequenceDateField
        End Get
        Set
            Me.deleteLoadOrSequenceDateField = value
        End Set
    End Property
    
    Public Property BatchID() As Long
        Get
            Return Me.batchIDField
        End Get
        Set
            Me.batchIDField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one DeleteTracefield; the property name SponserDT, not the type name, sets the child
''' element name, so keep that spelling as it is, since changing it renames the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DeleteTracefieldInformation
    
    Private sponserDTField As DeleteTracefield
    
    Public Property SponserDT() As DeleteTracefield
        Get
            Return Me.sponserDTField
        End Get
        Set
            Me.sponserDTField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one measured value with its context: Long IDs for the data row, measurement and feature,
''' name and type strings, the actual and nominal values as strings, Double upper and lower limits,
''' a Long last-modified value, a record date, a description and mean-shift data. It repeats every
''' MeasureNominal field and adds MeasDataID, FeatureName and MeasActual, but the two classes share
''' no base type, so a field added to one has to be added to the other by hand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureValues
    
    Private measDataIDField As Long
    
    Private measIDField As Long
    
    Private featureIDField As Long
    
    Private featureNameField As String
    
    Private measureNameField As String
    
    Private measureTypeField As String
    
    ''' <summary>
    ''' Actual and nominal are strings while the limits are Doubles, so comparing an actual against
    ''' MeasureUSL and MeasureLSL first needs a parse, and text such as "10.5" parses differently
    ''' under a culture that uses a comma as the decimal separator.
    ''' </summary>
    Private measActualField As String
    
    Private measNominalField As String
    
    ''' <summary>
    ''' Both limits default to 0.0, so an unset pair reads as USL = LSL = 0; nothing checks that the
    ''' upper limit is not below the lower one.
    ''' </summary>
    Private measureUSLField As Double
    
    Private measureLSLField As Double
    
    ''' <summary>
    ''' A Long holding what its name calls a date, next to RecordDate held as a real Date; the class
    ''' never converts between the two, so the numeric meaning is whatever the writer used.
    ''' </summary>
    Private lastModifiedDateField As Long
    
    Private recordDateField As Date
    
    Private measureDescriptionField As String
    
    ''' <summary>
    ''' MeanShift defaults to 0.0 and its date to Date.MinValue, so an object never given a shift
    ''' still serializes a zero shift with a 0001-01-01 timestamp.
    ''' </summary>
    Private meanShiftField As Double
    
    ''' <summary>
    ''' The property name MeanShiftDesciption is the XML element name as spelled; the same spelling
    ''' appears in MeasureNominal, and both must keep matching the data they exchange.
    ''' </summary>
    Private meanShiftDesciptionField As String
    
    Private meanShiftDateTimeField As Date
    
    Private errorMessageField As String
    
    Public Property MeasDataID() As Long
        Get
            Return Me.measDataIDField
        End Get
        Set
            Me.measDataIDField = value
        End Set
    End Property
    
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
        End Set
    End Property
    
    Public Property FeatureName() As String
        Get
            Return Me.featureNameField
        End Get
        Set
            Me.featureNameField = value
        End Set
    End Property
    
    Public Property MeasureName() As String
        Get
            Return Me.measureNameField
        End Get
        Set
            Me.measureNameField = value
        End Set
    End Property
    
    Public Property MeasureType() As String
        Get
            Return Me.measureTypeField
        End Get
        Set
            Me.measureTypeField = value
        End Set
    End Property
    
    Public Property MeasActual() As String
        Get
            Return Me.measActualField
        End Get
        Set
            Me.measActualField = value
        End Set
    End Property
    
    Public Property MeasNominal() As String
        Get
            Return Me.measNominalField
        End Get
        Set
            Me.measNominalField = value
        End Set
    End Property
    
    Public Property MeasureUSL() As Double
        Get
            Return Me.measureUSLField
        End Get
        Set
            Me.measureUSLField = value
        End Set
    End Property
    
    Public Property MeasureLSL() As Double
        Get
            Return Me.measureLSLField
        End Get
        Set
            Me.measureLSLField = value
        End Set
    End Property
    
    Public Property LastModifiedDate() As Long
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    Public Property RecordDate() As Date
        Get
            Return Me.recordDateField
        End Get
        Set
            Me.recordDateField = value
        End Set
    End Property
    
    Public Property MeasureDescription() As String
        Get
            Return Me.measureDescriptionField
        End Get
        Set
            Me.measureDescriptionField = value
        End Set
    End Property
    
    Public Property MeanShift() As Double
        Get
            Return Me.meanShiftField
        End Get
        Set
            Me.meanShiftField = value
        End Set
    End Property
    
    Public Property MeanShiftDesciption() As String
        Get
            Return Me.meanShiftDesciptionField
        End Get
        Set
            Me.meanShiftDesciptionField = value
        End Set
    End Property
    
    Public Property MeanShiftDateTime() As Date
        Get
            Return Me.meanShiftDateTimeField
        End Get
        Set
            Me.meanShiftDateTimeField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one MeasureValues under the element name SponserMV; like the other wrappers it holds a
''' reference, and a Nothing value leaves the child element out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasValuesInformation
    
    Private sponserMVField As MeasureValues
    
    Public Property SponserMV() As MeasureValues
        Get
            Return Me.sponserMVField
        End Get
        Set
            Me.sponserMVField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes the nominal side of one measurement: the same fields as MeasureValues without the
''' data-row ID, feature name and actual value. The nominal is again a string and the limits are
''' Doubles, so the same parsing concerns apply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureNominal
    
    Private measIDField As Long
    
    Private featureIDField As Long
    
    Private measureNameField As String
    
    Private measureTypeField As String
    
    Private measNominalField As String
    
    Private measureUSLField As Double
    
    Private measureLSLField As Double
    
    ''' <summary>
    ''' Another Long last-modified value; it is copied to and from MeasureValues.LastModifiedDate
    ''' only by hand, as no code here links the two classes.
    ''' </summary>
    Private lastModifiedDateField As Long
    
    Private recordDateField As Date
    
    Private measureDescriptionField As String
    
    Private meanShiftField As Double
    
    Private meanShiftDesciptionField As String
    
    Private meanShiftDateTimeField As Date
    
    Private errorMessageField As String
    
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
        End Set
    End Property
    
    Public Property MeasureName() As String
        Get
            Return Me.measureNameField
        End Get
        Set
            Me.measureNameField = value
        End Set
    End Property
    
    Public Property MeasureType() As String
        Get
            Return Me.measureTypeField
        End Get
        Set
            Me.measureTypeField = value
        End Set
    End Property
    
    Public Property MeasNominal() As String
        Get
            Return Me.measNominalField
        End Get
        Set
            Me.measNominalField = value
        End Set
    End Property
    
    Public Property MeasureUSL() As Double
        Get
            Return Me.measureUSLField
        End Get
        Set
            Me.measureUSLField = value
        End Set
    End Property
    
    Public Property MeasureLSL() As Double
        Get
            Return Me.measureLSLField
        End Get
        Set
            Me.measureLSLField = value
        End Set
    End Property
    
    Public Property LastModifiedDate() As Long
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    Public Property RecordDate() As Date
        Get
            Return Me.recordDateField
        End Get
        Set
            Me.recordDateField = value
        End Set
    End Property
    
    Public Property MeasureDescription() As String
        Get
            Return Me.measureDescriptionField
        End Get
        Set
            Me.measureDescriptionField = value
        End Set
    End Property
    
    Public Property MeanShift() As Double
        Get
            Return Me.meanShiftField
        End Get
        Set
            Me.meanShiftField = value
        End Set
    End Property
    
    Public Property MeanShiftDesciption() As String
        Get
            Return Me.meanShiftDesciptionField
        End Get
        Set
            Me.meanShiftDesciptionField = value
        End Set
    End Property
    
    Public Property MeanShiftDateTime() As Date
        Get
            Return Me.meanShiftDateTimeField
        End Get
        Set
            Me.meanShiftDateTimeField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one MeasureNominal under the element name SponserMeasureNominalInfo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureNominalInformation
    
    Private sponserMeasureNominalInfoField As MeasureNominal
    
    Public Property SponserMeasureNominalInfo() As MeasureNominal
        Get
            Return Me.sponserMeasureNominalInfoField
        End Get
        Set
            Me.sponserMeasureNominalInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one feature: Long feature and data set IDs, name, type and description strings, a
''' point given as Double Location_x, Location_y and Location_z, a direction given as Double
''' Vector_I, Vector_J and Vector_K, and an Area string. The vector components are stored as given
''' and never normalized, so (0, 0, 2) stays length 2 rather than becoming (0, 0, 1).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FeatureNominal
    
    Private featureIDField As Long
    
    Private dataSetIDField As Long
    
    Private featureNameField As String
    
    Private featureTypeField As String
    
    ''' <summary>
    ''' Each coordinate defaults to 0.0, so an unset feature sits at the origin (0, 0, 0) with a
    ''' zero direction vector, which looks the same as a feature really placed there.
    ''' </summary>
    Private location_xField As Double
    
    Private location_yField As Double
    
    Private location_zField As Double
    
    Private featureDescriptionField As String
    
    Private vector_IField As Double
    
    Private vector_JField As Double
    
    Private vector_KField As Double
    
    ''' <summary>
    ''' A free string; nothing here restricts its values or relates it to the location fields.
    ''' </summary>
    Private areaField As String
    
    Private errorMessageField As String
    
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
        End Set
    End Property
    
    Public Property DataSetID() As Long
        Get
            Return Me.dataSetIDField
        End Get
        Set
            Me.dataSetIDField = value
        End Set
    End Property
    
    Public Property FeatureName() As String
        Get
            Return Me.featureNameField
        End Get
        Set
            Me.featureNameField = value
        End Set
    End Property
    
    Public Property FeatureType() As String
        Get
            Return Me.featureTypeField
        End Get
        Set
            Me.featureTypeField = value
        End Set
    End Property
    
    Public Property Location_x() As Double
        Get
            Return Me.location_xField
        End Get
        Set
            Me.location_xField = value
        End Set
    End Property
    
    Public Property Location_y() As Double
        Get
            Return Me.location_yField
        End Get
        Set
            Me.location_yField = value
        End Set
    End Property
    
    Public Property Location_z() As Double
        Get
            Return Me.location_zField
        End Get
        Set
            Me.location_zField = value
        End Set
    End Property
    
    Public Property FeatureDescription() As String
        Get
            Return Me.featureDescriptionField
        End Get
        Set
            Me.featureDescriptionField = value
        End Set
    End Property
    
    Public Property Vector_I() As Double
        Get
            Return Me.vector_IField
        End Get
        Set
            Me.vector_IField = value
        End Set
    End Property
    
    Public Property Vector_J() As Double
        Get
            Return Me.vector_JField
        End Get
        Set
            Me.vector_JField = value
        End Set
    End Property
    
    Public Property Vector_K() As Double
        Get
            Return Me.vector_KField
        End Get
        Set
            Me.vector_KField = value
        End Set
    End Property
    
    Public Property Area() As String
        Get
            Return Me.areaField
        End Get
        Set
            Me.areaField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one FeatureNominal under the element name SponserFeatureNominalInfo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FeatureNominalInformation
    
    Private sponserFeatureNominalInfoField As FeatureNominal
    
    Public Property SponserFeatureNominalInfo() As FeatureNominal
        Get
            Return Me.sponserFeatureNominalInfoField
        End Get
        Set
            Me.sponserFeatureNominalInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' A lookup row for event types with an Integer ID, a description, a status and an error message.
''' Its ID is an Integer, matching EventInfo.EventTypeID, so a value from one fits the other without
''' conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventType
    
    Private eventTypeIDField As Integer
    
    ''' <summary>
    ''' The property name EventDesctiption, as spelled, is the element name here and in EventInfo;
    ''' both classes must keep the same spelling for values to line up.
    ''' </summary>
    Private eventDesctiptionField As String
    
    Private statusField As Integer
    
    Private errorMessageField As String
    
    Public Property EventTypeID() As Integer
        Get
            Return Me.eventTypeIDField
        End Get
        Set
            Me.eventTypeIDField = value
        End Set
    End Property
    
    Public Property EventDesctiption() As String
        Get
            Return Me.eventDesctiptionField
        End Get
        Set
            Me.eventDesctiptionField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one EventType under the element name SponserEventType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventTypeInformation
    
    Private sponserEventTypeField As EventType
    
    Public Property SponserEventType() As EventType
        Get
            Return Me.sponserEventTypeField
        End Get
        Set
            Me.sponserEventTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Records one event against a data set, measurement and header by Long IDs, with a Long web user
''' ID, an Integer event type, scope and status, an event date and a description. The widths are
''' mixed: the four linking IDs are Long while EventTypeID, EventScope and Status are Integer, so
''' moving values between them needs care.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventInfo
    
    Private eventIDField As Long
    
    Private dataSetIDField As Long
    
    Private measIDField As Long
    
    Private headerIDField As Long
    
    Private eventDesctiptionField As String
    
    Private webUserIDField As Long
    
    Private eventTypeIDField As Integer
    
    ''' <summary>
    ''' EventScope is a bare Integer with no enumeration, so any value is stored and serialized as
    ''' given.
    ''' </summary>
    Private eventScopeField As Integer
    
    Private statusField As Integer
    
    ''' <summary>
    ''' Defaults to Date.MinValue like every Date here; an event object created but never dated
    ''' serializes as 0001-01-01.
    ''' </summary>
    Private eventDateField As Date
    
    Private errorMessageField As String
    
    Public Property EventID() As Long
        Get
            Return Me.eventIDField
        End Get
        Set
            Me.eventIDField = value
        End Set
    End Property
    
    Public Property DataSetID() As Long
        Get
            Return Me.dataSetIDField
        End Get
        Set
            Me.dataSetIDField = value
        End Set
    End Property
    
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    Public Property HeaderID() As Long
        Get
            Return Me.headerIDField
        End Get
        Set
            Me.headerIDField = value
        End Set
    End Property
    
    Public Property EventDesctiption() As String
        Get
            Return Me.eventDesctiptionField
        End Get
        Set
            Me.eventDesctiptionField = value
        End Set
    End Property
    
    Public Property WebUserID() As Long
        Get
            Return Me.webUserIDField
        End Get
        Set
            Me.webUserIDField = value
        End Set
    End Property
    
    Public Property EventTypeID() As Integer
        Get
            Return Me.eventTypeIDField
        End Get
        Set
            Me.eventTypeIDField = value
        End Set
    End Property
    
    Public Property EventScope() As Integer
        Get
            Return Me.eventScopeField
        End Get
        Set
            Me.eventScopeField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property EventDate() As Date
        Get
            Return Me.eventDateField
        End Get
        Set
            Me.eventDateField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one EventInfo under the element name SponserEventInfo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventInformation
    
    Private sponserEventInfoField As EventInfo
    
    Public Property SponserEventInfo() As EventInfo
        Get
            Return Me.sponserEventInfoField
        End Get
        Set
            Me.sponserEventInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one HL report row: Long report, data source and part IDs, a data source name, an Integer
''' Status and a String SPStatus, S0, S1 and S2 strings each paired with a variation string, a
''' last-update Date, file name and image path strings, an Integer UseLevel and an error message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLReports
    
    Private hLCReportIDField As Long
    
    Private dataSourceIDField As Long
    
    Private partIDField As Long
    
    Private dataSourceNameField As String
    
    Private statusField As Integer
    
    ''' <summary>
    ''' Two status members exist side by side, Status as an Integer and SPStatus as a String; each
    ''' is set independently and nothing keeps them consistent.
    ''' </summary>
    Private sPStatusField As String
    
    ''' <summary>
    ''' S0, S1 and S2 and their variation strings are all text, so any numeric content in them must
    ''' be parsed by the reader.
    ''' </summary>
    Private s0Field As String
    
    Private s0VariationField As String
    
    Private s1Field As String
    
    Private s1VariationField As String
    
    Private s2Field As String
    
    Private s2VariationField As String
    
    Private lastUpdateField As Date
    
    ''' <summary>
    ''' FileName and ImagePath are plain strings; nothing in this class touches the file system or
    ''' checks that they point anywhere.
    ''' </summary>
    Private fileNameField As String
    
    Private imagePathField As String
    
    ''' <summary>
    ''' UseLevel defaults to 0 and takes any Integer, so an unset row and a row explicitly set to 0
    ''' look the same.
    ''' </summary>
    Private useLevelField As Integer
    
    Private errorMessageField As String
    
    Public Property HLCReportID() As Long
        Get
            Return Me.hLCReportIDField
        End Get
        Set
            Me.hLCReportIDField = value
        End Set
    End Property
    
    Public Property DataSourceID() As Long
        Get
            Return Me.dataSourceIDField
        End Get
        Set
            Me.dataSourceIDField = value
        End Set
    End Property
    
    Public Property PartID() As Long
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
        End Set
    End Property
    
    Public Property DataSourceName() As String
        Get
            Return Me.dataSourceNameField
        End Get
        Set
            Me.dataSourceNameField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SPStatus() As String
        Get
            Return Me.sPStatusField
        End Get
        Set
            Me.sPStatusField = value
        End Set
    End Property
    
    Public Property S0() As String
        Get
            Return Me.s0Field
        End Get
        Set
            Me.s0Field = value
        End Set
    End Property
    
    Public Property S0Variation() As String
        Get
            Return Me.s0VariationField
        End Get
        Set
            Me.s0VariationField = value
        End Set
    End Property
    
    Public Property S1() As String
        Get
            Return Me.s1Field
        End Get
        Set
            Me.s1Field = value
        End Set
    End Property
    
    Public Property S1Variation() As String
        Get
            Return Me.s1VariationField
        End Get
        Set
            Me.s1VariationField = value
        End Set
    End Property
    
    Public Property S2() As String
        Get
            Return Me.s2Field
        End Get
        Set
            Me.s2Field = value
        End Set
    End Property
    
    Public Property S2Variation() As String
        Get
            Return Me.s2VariationField
        End Get
        Set
            Me.s2VariationField = value
        End Set
    End Property
    
    Public Property LastUpdate() As Date
        Get
            Return Me.lastUpdateField
        End Get
        Set
            Me.lastUpdateField = value
        End Set
    End Property
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    Public Property ImagePath() As String
        Get
            Return Me.imagePathField
        End Get
        Set
            Me.imagePathField = value
        End Set
    End Property
    
    Public Property UseLevel() As Integer
        Get
            Return Me.useLevelField
        End Get
        Set
            Me.useLevelField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one HLReports under the element name SponserHLReports; as with every wrapper here, setting
''' Nothing omits the child element, and a reader of such XML sees SponserHLReports as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLReportInformation
    
    Private sponserHLReportsField As HLReports
    
    Public Property SponserHLReports() As HLReports
        Get
            Return Me.sponserHLReportsField
        End Get
        Set
            Me.sponserHLReportsField = value
        End Set
    End Property
End Class

' Data holders for a data-integrity report and a system audit, shaped for XmlSerializer and marked
' Serializable. A DataIntegrityReport keeps an array of PartDataIntegrityInfo wrappers, each
' pointing at one DataIntegrityPart, which keeps its own array of PistPpPpkPerformanceInfo
' wrappers around PistPpPpkPerformance rows; the report also keeps DateIntInfo wrappers around
' DateInterval ranges. SystemAudit is a flat set of counters wrapped by SystemAuditInformation. No
' member computes or checks anything: each property stores and returns its field, so the tree can
' be built in any order and any level not yet filled is Nothing.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

#Region " Data Integrity Test Report"
''' <summary>
''' PistPpPpkPerformance contains data related to latest Pist, PP and PPK
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class PistPpPpkPerformance
    ''' <summary>
    ''' Typed Long, unlike the Integer week fields, so it holds IDs above 2,147,483,647 that WeekID
    ''' could not. The DebuggerStepThrough attribute on the class makes the debugger step over these
    ''' accessors.
    ''' </summary>
    Private pistPpPpkPerformanceIDField As Long
    ''' <summary>
    ''' Any Integer is stored; no week-number range such as 1 to 53 is applied.
    ''' </summary>
    Private weekIDField As Integer
    ''' <summary>
    ''' Typed Integer exactly like WeekID, so only a number can be stored here; assigning
    ''' non-numeric text fails rather than storing it.
    ''' </summary>
    Private weekNameField As Integer
    ''' <summary>
    ''' The three statistics are carried as text, so no rounding or parsing happens here: a value
    ''' set as "1.330" is returned and serialized as "1.330", not "1.33".
    ''' </summary>
    Private pistField As String
    Private ppField As String
    Private ppkField As String
    ''' <summary>
    ''' Counts are strings, so comparing them directly is a text comparison in which "10" sorts
    ''' before "9"; convert to a number before sorting, summing or testing for zero.
    ''' </summary>
    Private outputCountField As String
    Private noValuesCountField As String
    ''' <summary>
    ''' Nothing checks that StartDate falls on or before EndDate; both default to DateTime.MinValue
    ''' and are always written to XML, set or not.
    ''' </summary>
    Private startDateField As DateTime
    Private endDateField As DateTime

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property PistPpPpkPerformanceID() As Long
        Get
            Return Me.pistPpPpkPerformanceIDField
        End Get
        Set(value As Long)
            Me.pistPpPpkPerformanceIDField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property WeekID() As Integer
        Get
            Return Me.weekIDField
        End Get
        Set(value As Integer)
            Me.weekIDField = value
        End Set
    End Property
    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property WeekName() As Integer
        Get
            Return Me.weekNameField
        End Get
        Set(value As Integer)
            Me.weekNameField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property Pist() As String
        Get
            Return Me.pistField
        End Get
        Set(value As String)
            Me.pistField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property Pp() As String
        Get
            Return Me.ppField
        End Get
        Set(value As String)
            Me.ppField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property Ppk() As String
        Get
            Return Me.ppkField
        End Get
        Set(value As String)
            Me.ppkField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property OutputCount() As String
        Get
            Return Me.outputCountField
        End Get
        Set(value As String)
            Me.outputCountField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property NoValuesCount() As String
        Get
            Return Me.noValuesCountField
        End Get
        Set(value As String)
            Me.noValuesCountField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property StartDate() As DateTime
        Get
            Return Me.startDateField
        End Get
        Set(value As DateTime)
            Me.startDateField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property EndDate() As DateTime
        Get
            Return Me.endDateField
        End Get
        Set(value As DateTime)
            Me.endDateField = value
        End Set
    End Property
End Class
''' <summary>
''' PistPpPpkPerformance from TELVINO database
''' </summary>
''' <remarks>
''' 12-17-2010:4.05.020: adding class to provide list of performance
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class PistPpPpkPerformanceInfo
    ''' <summary>
    ''' Wraps one PistPpPpkPerformance by reference; an array of these wrappers, not of the rows
    ''' themselves, is what DataIntegrityPart carries, so each row sits one XML level deeper.
    ''' </summary>
    Private sponserPistPpPpkPerformanceField As PistPpPpkPerformance

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property SponserPistPpPpkPerformance() As PistPpPpkPerformance
        Get
            ' Returns Nothing on a new wrapper; readers walking
            ' DataIntegrityPart.SponsorPistPpPpkList need a Nothing check here as well as on the
            ' array.
            Return Me.sponserPistPpPpkPerformanceField
        End Get
        Set(value As PistPpPpkPerformance)
            Me.sponserPistPpPpkPerformanceField = value
        End Set
    End Property

End Class
''' <summary>
''' DataIntegrityPart
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class DataIntegrityPart
    ''' <summary>
    ''' Declared Partial, so members may be added in another declaration of the same class, and any
    ''' public read/write property added there also becomes part of its XML form. Both IDs are Long
    ''' and default to 0, so a part built without them serializes with 0 for each.
    ''' </summary>
    Private partNumberIdField As Long
    Private dataSourceIdField As Long
    ''' <summary>
    ''' Part number is text, so leading zeros are kept: "00123" and "123" are different values here.
    ''' </summary>
    Private partNumberField As String
    Private partDescriptionField As String
    ''' <summary>
    ''' Type and revision are free text with no fixed set of values; an empty string and Nothing are
    ''' both accepted, though only the empty string reaches the XML.
    ''' </summary>
    Private partTypeField As String
    Private revLevelField As String
    ''' <summary>
    ''' Drawing and CAD name are free text kept exactly as set.
    ''' </summary>
    Private drawingField As String
    Private cadNameField As String
    ''' <summary>
    ''' Location and image path are stored verbatim; nothing here checks that the path exists or
    ''' normalises its separators.
    ''' </summary>
    Private cadLocationField As String
    Private partImagePathField As String
    ''' <summary>
    ''' DataSourceName is stored independently of DataSourceId; changing the ID does not update the
    ''' name.
    ''' </summary>
    Private dataSourceNameField As String
    ''' <summary>
    ''' Never set by this class; it is Nothing unless assigned.
    ''' </summary>
    Private errorMessageField As String
    ''' <summary>
    ''' Kept as an array of wrappers; while Nothing, the list is left out of the XML, so readers
    ''' must treat Nothing and an empty array as two possible forms of no rows.
    ''' </summary>
    Private sponsorPistPpPpkListField As PistPpPpkPerformanceInfo()
    ''' <summary>
    ''' An Integer, unlike the string counts on PistPpPpkPerformance, so it starts at 0, can be
    ''' summed directly and is always written.
    ''' </summary>
    Private meanShiftCountField As Integer

    Public Property PartNumberId() As Long
        Get
            Return Me.partNumberIdField
        End Get
        Set(value As Long)
            Me.partNumberIdField = value
        End Set
    End Property

    ''' <summary>
    ''' PartNumberId and DataSourceId use a lowercase d, while DataIntegrityReport spells
    ''' DataSourceID; XML element names follow the property names, so the two appear differently in
    ''' the serialized form.
    ''' </summary>
    Public Property DataSourceId() As Long
        Get
            Return Me.dataSourceIdField
        End Get
        Set(value As Long)
            Me.dataSourceIdField = value
        End Set
    End Property

    Public Property PartNumber() As String
        Get
            Return Me.partNumberField
        End Get
        Set(value As String)
            Me.partNumberField = value
        End Set
    End Property

    Public Property PartDescription() As String
        Get
            Return Me.partDescriptionField
        End Get
        Set(value As String)
            Me.partDescriptionField = value
        End Set
    End Property

    Public Property PartType() As String
        Get
            Return Me.partTypeField
        End Get
        Set(value As String)
            Me.partTypeField = value
        End Set
    End Property

    Public Property RevLevel() As String
        Get
            Return Me.revLevelField
        End Get
        Set(value As String)
            Me.revLevelField = value
        End Set
    End Property

    Public Property Drawing() As String
        Get
            Return Me.drawingField
        End Get
        Set(value As String)
            Me.drawingField = value
        End Set
    End Property

    Public Property CadName() As String
        Get
            Return Me.cadNameField
        End Get
        Set(value As String)
            Me.cadNameField = value
        End Set
    End Property

    Public Property CadLocation() As String
        Get
            Return Me.cadLocationField
        End Get
        Set(value As String)
            Me.cadLocationField = value
        End Set
    End Property

    Public Property PartImagePath() As String
        Get
            Return Me.partImagePathField
        End Get
        Set(value As String)
            Me.partImagePathField = value
        End Set
    End Property

    Public Property DataSourceName() As String
        Get
            Return Me.dataSourceNameField
        End Get
        Set(value As String)
            Me.dataSourceNameField = value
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
    ''' The setter keeps the caller's array itself, so changing an element of that array afterwards
    ''' changes this part's list too. Arrays cannot grow, so adding a row means building a longer
    ''' array and assigning it here.
    ''' </summary>
    Public Property SponsorPistPpPpkList() As PistPpPpkPerformanceInfo()
        Get
            Return Me.sponsorPistPpPpkListField
        End Get
        Set(value As PistPpPpkPerformanceInfo())
            Me.sponsorPistPpPpkListField = value
        End Set
    End Property

    ''' <summary>
    ''' No link is kept to the length or content of SponsorPistPpPpkList; the count is whatever the
    ''' caller sets.
    ''' </summary>
    Public Property MeanShiftCount() As Integer
        Get
            Return Me.meanShiftCountField
        End Get
        Set(value As Integer)
            Me.meanShiftCountField = value
        End Set
    End Property
End Class
''' <summary>
''' contains list of DataIntegrityPart per DataIntegrityPart info object
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class PartDataIntegrityInfo
    ''' <summary>
    ''' One DataIntegrityPart per wrapper, held by reference.
    ''' </summary>
    Private sponserDataIntegrityPartField As DataIntegrityPart

    ''' <summary>
    ''' Nothing until assigned; DataIntegrityReport.SponsorPartDataIntegrityList elements must be
    ''' checked at both the wrapper and the part level.
    ''' </summary>
    Public Property SponserDataIntegrityPart() As DataIntegrityPart
        Get
            Return Me.sponserDataIntegrityPartField
        End Get
        Set(value As DataIntegrityPart)
            Me.sponserDataIntegrityPartField = value
        End Set
    End Property

End Class

''' <summary>
''' maps to integrityTestReportInfo
''' </summary>
''' <remarks>
''' 12-01-2010:v1.0:4.05.014
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class DataIntegrityReport
    ''' <summary>
    ''' Report and data-source IDs are Long and start at 0 until set.
    ''' </summary>
    Private dataIntegrityIDField As Long
    Private dataSourceIDField As Long
    ''' <summary>
    ''' The name is not derived from DataSourceID; both must be set by the caller to agree.
    ''' </summary>
    Private dataSourceNameField As String
    ''' <summary>
    ''' Path text is stored as given, with no check that it points anywhere.
    ''' </summary>
    Private imagePathField As String
    ''' <summary>
    ''' The report range and the ranges in DateIntInfoListInfo are independent: nothing here checks
    ''' that each DateInterval lies within StartDate to EndDate.
    ''' </summary>
    Private startDateField As DateTime
    Private endDateField As DateTime
    ''' <summary>
    ''' Stays Nothing unless a caller assigns it.
    ''' </summary>
    Private errorMessageField As String
    ''' <summary>
    ''' Array of DateIntInfo wrappers, each holding one DateInterval; Nothing when unset, in which
    ''' case no element is written.
    ''' </summary>
    Private dateIntInfoListInfoField As DateIntInfo()
    ''' <summary>
    ''' Array of PartDataIntegrityInfo wrappers, so the path from a report to one statistic row is
    ''' report, part wrapper, part, performance wrapper, performance.
    ''' </summary>
    Private sponsorPartDataIntegrityListField As PartDataIntegrityInfo()

    Public Property DataIntegrityID() As Long
        Get
            Return Me.dataIntegrityIDField
        End Get
        Set(value As Long)
            Me.dataIntegrityIDField = value
        End Set
    End Property

    Public Property DataSourceID() As Long
        Get
            Return Me.dataSourceIDField
        End Get
        Set(value As Long)
            Me.dataSourceIDField = value
        End Set
    End Property

    Public Property DataSourceName() As String
        Get
            Return Me.dataSourceNameField
        End Get
        Set(value As String)
            Me.dataSourceNameField = value
        End Set
    End Property
    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property ImagePath() As String
        Get
            Return Me.imagePathField
        End Get
        Set(value As String)
            Me.imagePathField = value
        End Set
    End Property
    ''' <summary> 
    ''' Public property to set/get 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property StartDate() As DateTime
        Get
            Return Me.startDateField
        End Get
        Set(value As DateTime)
            Me.startDateField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property EndDate() As DateTime
        Get
            Return Me.endDateField
        End Get
        Set(value As DateTime)
            Me.endDateField = value
        End Set
    End Property

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set(value As String)
            Me.errorMessageField = value
        End Set
    End Property

    ''' <summary>
    ''' Hands back and stores the array reference itself; no copy is taken in either direction.
    ''' </summary>
    Public Property DateIntInfoListInfo() As DateIntInfo()
        Get
            Return Me.dateIntInfoListInfoField
        End Get
        Set(value As DateIntInfo())
            Me.dateIntInfoListInfoField = value
        End Set
    End Property

    ''' <summary>
    ''' Like DateIntInfoListInfo, this shares the caller's array, and its order is kept exactly as
    ''' supplied since nothing here sorts it.
    ''' </summary>
    Public Property SponsorPartDataIntegrityList() As PartDataIntegrityInfo()
        Get
            Return Me.sponsorPartDataIntegrityListField
        End Get
        Set(value As PartDataIntegrityInfo())
            Me.sponsorPartDataIntegrityListField = value
        End Set
    End Property

End Class
''' <summary>
''' DateIntInfo
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class DateIntInfo
    ''' <summary>
    ''' Holds one DateInterval; DataIntegrityReport keeps an array of these rather than of
    ''' DateInterval directly.
    ''' </summary>
    Private sponserDateIntervalField As DateInterval

    ''' <summary>
    ''' Nothing until set; serializing a wrapper with Nothing here writes an empty wrapper element.
    ''' </summary>
    Public Property SponserDateInterval() As DateInterval
        Get
            Return Me.sponserDateIntervalField
        End Get
        Set(value As DateInterval)
            Me.sponserDateIntervalField = value
        End Set
    End Property

End Class
''' <summary>
''' DateInterval
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class DateInterval
    ''' <summary>
    ''' Two separate integers; nothing here keeps IntervalIndexID in step with the element's
    ''' position in DateIntInfoListInfo or with IntervalID.
    ''' </summary>
    Private intervalIDField As Integer
    Private intervalIndexIDField As Integer
    ''' <summary>
    ''' No ordering is enforced between start and end, so an interval whose end precedes its start
    ''' is stored unchanged; unset, both are DateTime.MinValue.
    ''' </summary>
    Private intervalStartDateField As DateTime
    Private intervalEndDateField As DateTime

    Public Property IntervalID() As Integer
        Get
            Return Me.intervalIDField
        End Get
        Set(value As Integer)
            Me.intervalIDField = value
        End Set
    End Property

    Public Property IntervalIndexID() As Integer
        Get
            Return Me.intervalIndexIDField
        End Get
        Set(value As Integer)
            Me.intervalIndexIDField = value
        End Set
    End Property

    Public Property IntervalStartDate() As DateTime
        Get
            Return Me.intervalStartDateField
        End Get
        Set(value As DateTime)
            Me.intervalStartDateField = value
        End Set
    End Property

    Public Property IntervalEndDate() As DateTime
        Get
            Return Me.intervalEndDateField
        End Get
        Set(value As DateTime)
            Me.intervalEndDateField = value
        End Set
    End Property

End Class
''' <summary>
''' DataIntegrityReportInformation
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class DataIntegrityReportInformation
    ''' <summary>
    ''' Wraps one DataIntegrityReport, so a whole report tree travels as a single property value.
    ''' </summary>
    Private sponserDataIntegrityReportField As DataIntegrityReport

    ''' <summary>
    ''' The getter returns the same DataIntegrityReport object that was stored, so changes made
    ''' through it alter the wrapped report.
    ''' </summary>
    Public Property SponserDataIntegrityReport() As DataIntegrityReport
        Get
            Return Me.sponserDataIntegrityReportField
        End Get
        Set(value As DataIntegrityReport)
            Me.sponserDataIntegrityReportField = value
        End Set
    End Property

End Class
#End Region
#Region "System Audit"
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class SystemAudit
    ''' <summary>
    ''' Audit ID is a Long; every counter below is an Integer starting at 0, so an audit never
    ''' filled in reports all zeros rather than missing values.
    ''' </summary>
    Private systemAuditIDField As Long
    ''' <summary>
    ''' Counters have no upper check; adding beyond 2,147,483,647 in caller code raises an
    ''' OverflowException in Visual Basic unless overflow checks are turned off.
    ''' </summary>
    Private bUCountField As Integer
    Private supCountField As Integer
    Private custCountField As Integer
    ''' <summary>
    ''' PrgCount and InspPrgCount are separate counters with no relation enforced between them.
    ''' </summary>
    Private prgCountField As Integer
    Private subSystemCountField As Integer
    Private inspPrgCountField As Integer
    ''' <summary>
    ''' DocumentsCount is stored separately from the three per-format counts that follow; nothing
    ''' keeps their sum equal to it, so 10 documents with counts 4, 3 and 2 are stored as given.
    ''' </summary>
    Private documentsCountField As Integer
    Private documentsByPdfCountField As Integer
    Private documentsByTemplatesCountField As Integer
    Private documentsByHTMLCountField As Integer
    ''' <summary>
    ''' NominalCount and ActualFeatureCount are independent, so their difference is not computed
    ''' here; a caller wanting it subtracts one from the other.
    ''' </summary>
    Private nominalCountField As Integer
    Private actualFeatureCountField As Integer
    ''' <summary>
    ''' UsersCount and LoginsCount are separate; a login total lower than the user total is stored
    ''' without complaint.
    ''' </summary>
    Private usersCountField As Integer
    Private loginsCountField As Integer
    ''' <summary>
    ''' Placed among the counters but is text; it stays Nothing unless assigned.
    ''' </summary>
    Private errorMessageField As String
    ''' <summary>
    ''' FilesCount has no tie to DocumentsCount; the two are set independently.
    ''' </summary>
    Private filesCountField As Integer

    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property SystemAuditID() As Long
        Get
            Return Me.systemAuditIDField
        End Get
        Set(value As Long)
            Me.systemAuditIDField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property BUCount() As Integer
        Get
            Return Me.bUCountField
        End Get
        Set(value As Integer)
            Me.bUCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property SupCount() As Integer
        Get
            Return Me.supCountField
        End Get
        Set(value As Integer)
            Me.supCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property CustCount() As Integer
        Get
            Return Me.custCountField
        End Get
        Set(value As Integer)
            Me.custCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property PrgCount() As Integer
        Get
            Return Me.prgCountField
        End Get
        Set(value As Integer)
            Me.prgCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property SubSystemCount() As Integer
        Get
            Return Me.subSystemCountField
        End Get
        Set(value As Integer)
            Me.subSystemCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property InspPrgCount() As Integer
        Get
            Return Me.inspPrgCountField
        End Get
        Set(value As Integer)
            Me.inspPrgCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property DocumentsCount() As Integer
        Get
            Return Me.documentsCountField
        End Get
        Set(value As Integer)
            Me.documentsCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property DocumentsByPdfCount() As Integer
        Get
            Return Me.documentsByPdfCountField
        End Get
        Set(value As Integer)
            Me.documentsByPdfCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property DocumentsByTemplatesCount() As Integer
        Get
            Return Me.documentsByTemplatesCountField
        End Get
        Set(value As Integer)
            Me.documentsByTemplatesCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property DocumentsByHTMLCount() As Integer
        Get
            Return Me.documentsByHTMLCountField
        End Get
        Set(value As Integer)
            Me.documentsByHTMLCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property NominalCount() As Integer
        Get
            Return Me.nominalCountField
        End Get
        Set(value As Integer)
            Me.nominalCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property ActualFeatureCount() As Integer
        Get
            Return Me.actualFeatureCountField
        End Get
        Set(value As Integer)
            Me.actualFeatureCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property UsersCount() As Integer
        Get
            Return Me.usersCountField
        End Get
        Set(value As Integer)
            Me.usersCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property LoginsCount() As Integer
        Get
            Return Me.loginsCountField
        End Get
        Set(value As Integer)
            Me.loginsCountField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set(value As String)
            Me.errorMessageField = value
        End Set
    End Property


    ''' <summary> 
    ''' Public property to set/get objectProperty property 
    ''' </summary> 
    ''' <remarks></remarks> 
    Public Property FilesCount() As Integer
        Get
            Return Me.filesCountField
        End Get
        Set(value As Integer)
            Me.filesCountField = value
        End Set
    End Property
End Class

''' <summary>
''' new SystemAudit info object is to handle return and send from/to client
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Partial Public Class SystemAuditInformation
    ''' <summary>
    ''' Wraps one SystemAudit by reference; the getter returns Nothing until set.
    ''' </summary>
    Private sponserSystemAuditField As SystemAudit

    ''' <summary>
    ''' Reading SponserSystemAudit.UsersCount on a fresh wrapper raises NullReferenceException,
    ''' since the inner object is Nothing.
    ''' </summary>
    Public Property SponserSystemAudit() As SystemAudit
        Get
            Return Me.sponserSystemAuditField
        End Get
        Set(value As SystemAudit)
            Me.sponserSystemAuditField = value
        End Set
    End Property

End Class
#End Region

' Defines the XML payload types for a SOAP client, plus one host check on that client.
' TelvinoInterface extends SoapHttpClientProtocol, and its private IsLocalFileSystemWebService
' looks at a URL string and reports whether it names localhost on a port of 1024 or higher. Every
' other class is a plain holder: private fields behind public read/write properties, which is the
' shape XmlSerializer reads and writes, each placed in one XML namespace through XmlTypeAttribute.
' Each data type has a companion ...Information class that wraps exactly one instance of it, so
' the XML nests the data element inside a wrapper element. No type holds static or shared state,
' and no call order is required beyond setting properties before serializing. Option Strict Off
' lets implicit narrowing conversions and late binding compile, so a wrong-typed assignment into
' these properties fails at run time rather than at build time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' `Is` compares references, so this guard catches Nothing and the String.Empty instance
        ' itself. It runs before the Uri constructor, which would throw ArgumentNullException on
        ' Nothing.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' The Uri constructor throws UriFormatException for a relative or malformed string, such
        ' as a bare path. Nothing in this method catches it, so the exception reaches the caller
        ' instead of becoming a False result.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' When the URL names no port, Uri.Port reports the scheme default: 80 for http and 443 for
        ' https. Both defaults fall below 1024, so a localhost URL passes only with an explicit
        ' port from 1024 to 65535. AndAlso skips the host comparison once the port test fails, and
        ' OrdinalIgnoreCase makes "LOCALHOST" and "localHost" match alike.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Wrapper that nests one BusUnit inside its own XML element. SerializableAttribute also permits
''' runtime serialization of instances. DebuggerStepThroughAttribute makes the debugger step over
''' these accessors. DesignerCategoryAttribute("code") opens the file in the code editor.
''' XmlTypeAttribute fixes the XML namespace of the type, and both ends must use the same namespace
''' for XmlSerializer to match elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnitInformation
    Inherits Object
    
    ''' <summary>
    ''' Stays Nothing until assigned. With default XmlSerializer settings, a Nothing reference
    ''' member is left out of the output, and an absent element leaves it Nothing after reading.
    ''' </summary>
    Private sponserBusUnitField As BusUnit
    
    ''' <summary>
    ''' The property name becomes the XML element name because no XmlElementAttribute renames it.
    ''' Renaming the property therefore changes the wire format, and the other end will no longer
    ''' fill it.
    ''' </summary>
    Public Property SponserBusUnit() As BusUnit
        Get
            Return Me.sponserBusUnitField
        End Get
        Set
            Me.sponserBusUnitField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat record for a business unit. It holds a Long key, descriptive strings, an image path, a
''' status and group reference as Integers, the group's name alongside its id, and an error message
''' string carried in the same payload. No field is checked or derived from another: every setter
''' stores the value exactly as given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnit
    Inherits Object
    
    ''' <summary>
    ''' Long, so ids up to Long.MaxValue fit. When this element is absent from incoming XML the
    ''' value stays 0, which cannot be told apart from an explicit 0.
    ''' </summary>
    Private buIdField As Long
    
    Private buNameField As String
    
    Private buTypeField As String
    
    Private buLocationField As String
    
    Private buCountryField As String
    
    Private buDescriptionField As String
    
    Private buImagePathField As String
    
    ''' <summary>
    ''' Integer code, stored without range checks. A value type is always written, so an unset
    ''' status goes out as 0 rather than being left out.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Integer here, while Group.GroupId and Translator.GroupID are Long. Under Option Strict Off,
    ''' assigning one of those Long ids here compiles as an implicit narrowing and throws
    ''' OverflowException at run time once the value exceeds Integer.MaxValue (2147483647).
    ''' </summary>
    Private groupIDField As Integer
    
    ''' <summary>
    ''' Plain string with no link to Status. Setting one does not change the other, so a caller must
    ''' read each on its own.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Carried beside GroupID as separate text. Nothing keeps the two consistent when either is
    ''' changed.
    ''' </summary>
    Private groupNameField As String
    
    Public Property BuId() As Long
        Get
            Return Me.buIdField
        End Get
        Set
            Me.buIdField = value
        End Set
    End Property
    
    Public Property BuName() As String
        Get
            Return Me.buNameField
        End Get
        Set
            Me.buNameField = value
        End Set
    End Property
    
    Public Property BuType() As String
        Get
            Return Me.buTypeField
        End Get
        Set
            Me.buTypeField = value
        End Set
    End Property
    
    Public Property BuLocation() As String
        Get
            Return Me.buLocationField
        End Get
        Set
            Me.buLocationField = value
        End Set
    End Property
    
    Public Property BuCountry() As String
        Get
            Return Me.buCountryField
        End Get
        Set
            Me.buCountryField = value
        End Set
    End Property
    
    Public Property BuDescription() As String
        Get
            Return Me.buDescriptionField
        End Get
        Set
            Me.buDescriptionField = value
        End Set
    End Property
    
    Public Property BuImagePath() As String
        Get
            Return Me.buImagePathField
        End Get
        Set
            Me.buImagePathField = value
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
    
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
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
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
End Class

''' <summary>
''' License record made only of strings: a user name, two license values and an error message.
''' String members that are Nothing are left out of the XML by default, so a reader sees Nothing for
''' them again rather than an empty string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class License
    Inherits Object
    
    Private userNameField As String
    
    ''' <summary>
    ''' Kept as text, so no numeric parsing or validation happens in this type. Any conversion is
    ''' the consumer's job.
    ''' </summary>
    Private licUserReqField As String
    
    Private licJobkeyField As String
    
    Private errorMessageField As String
    
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property
    
    Public Property LicUserReq() As String
        Get
            Return Me.licUserReqField
        End Get
        Set
            Me.licUserReqField = value
        End Set
    End Property
    
    Public Property LicJobkey() As String
        Get
            Return Me.licJobkeyField
        End Get
        Set
            Me.licJobkeyField = value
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
''' Wrapper nesting a single License under the element name SponserLicense. The spelling is part of
''' the XML contract, so it must match on both ends.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LicenseInformation
    Inherits Object
    
    Private sponserLicenseField As License
    
    Public Property SponserLicense() As License
        Get
            Return Me.sponserLicenseField
        End Get
        Set
            Me.sponserLicenseField = value
        End Set
    End Property
End Class

''' <summary>
''' Menu entry with a Long key, title, description, URL text, error message, Integer status, a
''' record Date and an Integer sort position.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MasterMenu
    Inherits Object
    
    Private masterMenuIdField As Long
    
    Private masterMenuTitleField As String
    
    Private masterMenuDescField As String
    
    ''' <summary>
    ''' Held as plain text. It is not parsed into a Uri here, so malformed values pass through
    ''' unchanged.
    ''' </summary>
    Private masterMenuUrlField As String
    
    Private errorMessageField As String
    
    Private statusField As Integer
    
    ''' <summary>
    ''' Date is a value type, so an unset value is Date.MinValue and is still written out. A reader
    ''' cannot tell "never set" from that value except by comparing against Date.MinValue.
    ''' </summary>
    Private menuRecordDateField As Date
    
    ''' <summary>
    ''' Integer with no uniqueness or range rule in this type. Two entries can share a SortOrder,
    ''' and ordering between them is decided by whoever sorts.
    ''' </summary>
    Private sortOrderField As Integer
    
    Public Property MasterMenuId() As Long
        Get
            Return Me.masterMenuIdField
        End Get
        Set
            Me.masterMenuIdField = value
        End Set
    End Property
    
    Public Property MasterMenuTitle() As String
        Get
            Return Me.masterMenuTitleField
        End Get
        Set
            Me.masterMenuTitleField = value
        End Set
    End Property
    
    Public Property MasterMenuDesc() As String
        Get
            Return Me.masterMenuDescField
        End Get
        Set
            Me.masterMenuDescField = value
        End Set
    End Property
    
    Public Property MasterMenuUrl() As String
        Get
            Return Me.masterMenuUrlField
        End Get
        Set
            Me.masterMenuUrlField = value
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
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property MenuRecordDate() As Date
        Get
            Return Me.menuRecordDateField
        End Get
        Set
            Me.menuRecordDateField = value
        End Set
    End Property
    
    Public Property SortOrder() As Integer
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper nesting a single MasterMenu under the element name SponserMasterMenu.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MasterMenuInformation
    Inherits Object
    
    Private sponserMasterMenuField As MasterMenu
    
    Public Property SponserMasterMenu() As MasterMenu
        Get
            Return Me.sponserMasterMenuField
        End Get
        Set
            Me.sponserMasterMenuField = value
        End Set
    End Property
End Class

''' <summary>
''' Links a user id to a set of BuId values under one permission id. The set is an Object array, so
''' its items carry no fixed element type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnitPerm
    Inherits Object
    
    Private buPermIdField As Long
    
    Private useridField As Long
    
    ''' <summary>
    ''' Object(), so XmlSerializer writes each item with an xsi:type attribute naming its runtime
    ''' type. On reading, each item comes back as a boxed value of that declared type. Callers must
    ''' check or convert each item before using it as a number. Under Option Strict Off an implicit
    ''' conversion compiles but can throw InvalidCastException at run time.
    ''' </summary>
    Private buIdField() As Object
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Long key, 0 when the element is absent on read.
    ''' </summary>
    Public Property BuPermId() As Long
        Get
            Return Me.buPermIdField
        End Get
        Set
            Me.buPermIdField = value
        End Set
    End Property
    
    Public Property Userid() As Long
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the array reference held in the field, not a copy. Changing an element of
    ''' the returned array changes this object's contents. The setter stores the caller's array the
    ''' same way, so later edits by the caller show through here. An empty array and Nothing are
    ''' both accepted.
    ''' </summary>
    Public Property BuId() As Object()
        Get
            Return Me.buIdField
        End Get
        Set
            Me.buIdField = value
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
''' Wrapper nesting a single BusUnitPerm under the element name SponserBusUnitPerm.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnitPermInformation
    Inherits Object
    
    Private sponserBusUnitPermField As BusUnitPerm
    
    Public Property SponserBusUnitPerm() As BusUnitPerm
        Get
            Return Me.sponserBusUnitPermField
        End Get
        Set
            Me.sponserBusUnitPermField = value
        End Set
    End Property
End Class

''' <summary>
''' Group record: a Long id, name, description, a Long contact id, the contact's name as text, and
''' an error message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Group
    Inherits Object
    
    ''' <summary>
    ''' Long, wider than BusUnit.GroupID (Integer). Copying a value from here into that property
    ''' narrows it, as noted there.
    ''' </summary>
    Private groupIdField As Long
    
    Private groupNameField As String
    
    Private groupDescField As String
    
    ''' <summary>
    ''' Id and ContactName are stored independently. Changing one never updates the other.
    ''' </summary>
    Private contactIdField As Long
    
    Private contactNameField As String
    
    Private errorMessageField As String
    
    Public Property GroupId() As Long
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
        End Set
    End Property
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    Public Property GroupDesc() As String
        Get
            Return Me.groupDescField
        End Get
        Set
            Me.groupDescField = value
        End Set
    End Property
    
    Public Property ContactId() As Long
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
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
''' Wrapper nesting a single Group under the element name SponserGroup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GroupInformation
    Inherits Object
    
    Private sponserGroupField As Group
    
    Public Property SponserGroup() As Group
        Get
            Return Me.sponserGroupField
        End Get
        Set
            Me.sponserGroupField = value
        End Set
    End Property
End Class

''' <summary>
''' Translator record with the widest mix of value types here: Long ids and modifier id, a Date, a
''' Short status, Integer count and access value, and string paths and text. Each value-type member
''' is always written, even when unset, so 0 and Date.MinValue travel as real values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Translator
    Inherits Object
    
    Private transIDField As Long
    
    Private nameField As String
    
    Private descField As String
    
    ''' <summary>
    ''' Free text stored as given. This type neither checks nor applies it.
    ''' </summary>
    Private filterField As String
    
    Private typeField As String
    
    Private lastModByField As Long
    
    Private recordDateTimeField As Date
    
    ''' <summary>
    ''' Short, unlike the Integer Status on BusUnit, MasterMenu and LegendListParameters. It holds
    ''' only -32768 to 32767, and assigning a larger Integer under Option Strict Off throws
    ''' OverflowException.
    ''' </summary>
    Private statusField As Short
    
    ''' <summary>
    ''' Integer count set by whoever fills the object. It is not computed from any other member.
    ''' </summary>
    Private transCountField As Integer
    
    Private groupIDField As Long
    
    ''' <summary>
    ''' Integer rather than Boolean. Any integer round-trips unchanged, so readers must not assume
    ''' only 0 and 1 arrive.
    ''' </summary>
    Private accessAllField As Integer
    
    Private groupNameField As String
    
    ''' <summary>
    ''' Path strings are kept as text only. No file is opened or checked for existence here.
    ''' </summary>
    Private sampleFilePathField As String
    
    Private instructionFilePathField As String
    
    Private errorMessageField As String
    
    Public Property TransID() As Long
        Get
            Return Me.transIDField
        End Get
        Set
            Me.transIDField = value
        End Set
    End Property
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property Desc() As String
        Get
            Return Me.descField
        End Get
        Set
            Me.descField = value
        End Set
    End Property
    
    Public Property Filter() As String
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    Public Property LastModBy() As Long
        Get
            Return Me.lastModByField
        End Get
        Set
            Me.lastModByField = value
        End Set
    End Property
    
    Public Property RecordDateTime() As Date
        Get
            Return Me.recordDateTimeField
        End Get
        Set
            Me.recordDateTimeField = value
        End Set
    End Property
    
    Public Property Status() As Short
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property TransCount() As Integer
        Get
            Return Me.transCountField
        End Get
        Set
            Me.transCountField = value
        End Set
    End Property
    
    Public Property GroupID() As Long
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    Public Property AccessAll() As Integer
        Get
            Return Me.accessAllField
        End Get
        Set
            Me.accessAllField = value
        End Set
    End Property
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    Public Property SampleFilePath() As String
        Get
            Return Me.sampleFilePathField
        End Get
        Set
            Me.sampleFilePathField = value
        End Set
    End Property
    
    Public Property InstructionFilePath() As String
        Get
            Return Me.instructionFilePathField
        End Get
        Set
            Me.instructionFilePathField = value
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
''' Wrapper nesting a single Translator under the element name SponserTranslator.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TranslatorInformation
    Inherits Object
    
    Private sponserTranslatorField As Translator
    
    Public Property SponserTranslator() As Translator
        Get
            Return Me.sponserTranslatorField
        End Get
        Set
            Me.sponserTranslatorField = value
        End Set
    End Property
End Class

''' <summary>
''' Row of figures for one data setup child: four Date stamps, counts of features read and loaded,
''' two Integer match figures, and several status and location strings. Nothing here relates the
''' dates to each other. An end Date earlier than its start Date is stored without complaint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetupViewChild
    Inherits Object
    
    Private dataSetupChildIDField As Long
    
    Private loadtypeField As String
    
    Private fileFormatValidityField As String
    
    ''' <summary>
    ''' A String, so leading zeros survive. Comparing two values as text orders "10" before "9", so
    ''' numeric ordering needs an explicit parse.
    ''' </summary>
    Private sequenceNumberField As String
    
    ''' <summary>
    ''' Each of the four Date members defaults to Date.MinValue when unset. Subtracting an unset
    ''' start from a set end therefore gives a huge TimeSpan rather than an error.
    ''' </summary>
    Private sdateField As Date
    
    Private translationEdateField As Date
    
    Private translationSdateField As Date
    
    Private loadEdateField As Date
    
    ''' <summary>
    ''' FeaturesRead and FeaturesLoaded are independent Integers. FeaturesLoaded is not capped at
    ''' FeaturesRead, and neither is checked for negatives.
    ''' </summary>
    Private featuresReadField As Integer
    
    Private featuresLoadedField As Integer
    
    ''' <summary>
    ''' Integer, so any fraction is lost before the value arrives here. No range such as 0 to 100 is
    ''' enforced.
    ''' </summary>
    Private perFeaturesMatchedField As Integer
    
    Private perProximityMatchedField As Integer
    
    Private fileMoveField As String
    
    Private reportstatusField As String
    
    ''' <summary>
    ''' Location text only. It is not validated against the file system.
    ''' </summary>
    Private fileLocationField As String
    
    Private errorMessageField As String
    
    Public Property DataSetupChildID() As Long
        Get
            Return Me.dataSetupChildIDField
        End Get
        Set
            Me.dataSetupChildIDField = value
        End Set
    End Property
    
    Public Property Loadtype() As String
        Get
            Return Me.loadtypeField
        End Get
        Set
            Me.loadtypeField = value
        End Set
    End Property
    
    Public Property FileFormatValidity() As String
        Get
            Return Me.fileFormatValidityField
        End Get
        Set
            Me.fileFormatValidityField = value
        End Set
    End Property
    
    Public Property SequenceNumber() As String
        Get
            Return Me.sequenceNumberField
        End Get
        Set
            Me.sequenceNumberField = value
        End Set
    End Property
    
    Public Property Sdate() As Date
        Get
            Return Me.sdateField
        End Get
        Set
            Me.sdateField = value
        End Set
    End Property
    
    Public Property TranslationEdate() As Date
        Get
            Return Me.translationEdateField
        End Get
        Set
            Me.translationEdateField = value
        End Set
    End Property
    
    Public Property TranslationSdate() As Date
        Get
            Return Me.translationSdateField
        End Get
        Set
            Me.translationSdateField = value
        End Set
    End Property
    
    Public Property LoadEdate() As Date
        Get
            Return Me.loadEdateField
        End Get
        Set
            Me.loadEdateField = value
        End Set
    End Property
    
    Public Property FeaturesRead() As Integer
        Get
            Return Me.featuresReadField
        End Get
        Set
            Me.featuresReadField = value
        End Set
    End Property
    
    Public Property FeaturesLoaded() As Integer
        Get
            Return Me.featuresLoadedField
        End Get
        Set
            Me.featuresLoadedField = value
        End Set
    End Property
    
    Public Property PerFeaturesMatched() As Integer
        Get
            Return Me.perFeaturesMatchedField
        End Get
        Set
            Me.perFeaturesMatchedField = value
        End Set
    End Property
    
    Public Property PerProximityMatched() As Integer
        Get
            Return Me.perProximityMatchedField
        End Get
        Set
            Me.perProximityMatchedField = value
        End Set
    End Property
    
    Public Property FileMove() As String
        Get
            Return Me.fileMoveField
        End Get
        Set
            Me.fileMoveField = value
        End Set
    End Property
    
    Public Property Reportstatus() As String
        Get
            Return Me.reportstatusField
        End Get
        Set
            Me.reportstatusField = value
        End Set
    End Property
    
    Public Property FileLocation() As String
        Get
            Return Me.fileLocationField
        End Get
        Set
            Me.fileLocationField = value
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
''' Wrapper nesting a single DataSetupViewChild under the element name SponserDataSetupViewChild.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetupViewChildInformation
    Inherits Object
    
    Private sponserDataSetupViewChildField As DataSetupViewChild
    
    Public Property SponserDataSetupViewChild() As DataSetupViewChild
        Get
            Return Me.sponserDataSetupViewChildField
        End Get
        Set
            Me.sponserDataSetupViewChildField = value
        End Set
    End Property
End Class

''' <summary>
''' Part record: a Long part id, a Long data source id with its name as text, and part descriptors,
''' drawing and CAD names, locations and an image path, all as strings. DataSourceId and
''' DataSourceName are stored separately, so a change to one leaves the other stale unless the
''' caller sets both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Part
    Inherits Object
    
    Private partNumberIdField As Long
    
    Private dataSourceIdField As Long
    
    Private partNumberField As String
    
    Private partDescriptionField As String
    
    Private partTypeField As String
    
    ''' <summary>
    ''' A String, so revision labels of any form pass unchanged and compare as text.
    ''' </summary>
    Private revLevelField As String
    
    Private drawingField As String
    
    Private cadNameField As String
    
    Private cadLocationField As String
    
    Private partImagePathField As String
    
    Private dataSourceNameField As String
    
    Private errorMessageField As String
    
    Public Property PartNumberId() As Long
        Get
            Return Me.partNumberIdField
        End Get
        Set
            Me.partNumberIdField = value
        End Set
    End Property
    
    Public Property DataSourceId() As Long
        Get
            Return Me.dataSourceIdField
        End Get
        Set
            Me.dataSourceIdField = value
        End Set
    End Property
    
    Public Property PartNumber() As String
        Get
            Return Me.partNumberField
        End Get
        Set
            Me.partNumberField = value
        End Set
    End Property
    
    Public Property PartDescription() As String
        Get
            Return Me.partDescriptionField
        End Get
        Set
            Me.partDescriptionField = value
        End Set
    End Property
    
    Public Property PartType() As String
        Get
            Return Me.partTypeField
        End Get
        Set
            Me.partTypeField = value
        End Set
    End Property
    
    Public Property RevLevel() As String
        Get
            Return Me.revLevelField
        End Get
        Set
            Me.revLevelField = value
        End Set
    End Property
    
    Public Property Drawing() As String
        Get
            Return Me.drawingField
        End Get
        Set
            Me.drawingField = value
        End Set
    End Property
    
    Public Property CadName() As String
        Get
            Return Me.cadNameField
        End Get
        Set
            Me.cadNameField = value
        End Set
    End Property
    
    Public Property CadLocation() As String
        Get
            Return Me.cadLocationField
        End Get
        Set
            Me.cadLocationField = value
        End Set
    End Property
    
    Public Property PartImagePath() As String
        Get
            Return Me.partImagePathField
        End Get
        Set
            Me.partImagePathField = value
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
''' Wrapper nesting a single Part. Unlike the other wrappers, the element is named PartData, and
''' that name is what the other end must use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartInformation
    Inherits Object
    
    Private partDataField As Part
    
    Public Property PartData() As Part
        Get
            Return Me.partDataField
        End Get
        Set
            Me.partDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Parameter row tied to a LegendListID and an AutopublishReportID. The Show... and similar members
''' are Integers rather than Booleans, and two Doubles carry numeric limits. No member is validated
''' or derived, so combinations such as every Show... value set to 0 are stored as sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendListParameters
    Inherits Object
    
    ''' <summary>
    ''' Integer key, while AutopublishReportID beside it is Long. Ids from the two sources are not
    ''' interchangeable without conversion.
    ''' </summary>
    Private lLParametersIDField As Integer
    
    Private autopublishReportIDField As Long
    
    ''' <summary>
    ''' Same Integer type as LegendList.LegendListID, so the two values can be compared directly
    ''' without conversion.
    ''' </summary>
    Private legendListIDField As Integer
    
    Private descriptionField As String
    
    Private showRedField As Integer
    
    Private showYellowField As Integer
    
    Private showGreenField As Integer
    
    Private sixSTDField As Integer
    
    ''' <summary>
    ''' Double. XmlSerializer writes it in invariant form, so the culture of either end does not
    ''' change the decimal separator. NaN and Infinity round-trip as the text "NaN" and "INF".
    ''' </summary>
    Private sixSTDValueField As Double
    
    Private showWhiteField As Integer
    
    Private meanShiftField As Integer
    
    Private baseField As Integer
    
    Private flagField As Integer
    
    Private statusField As Integer
    
    Private emailAlertField As Integer
    
    ''' <summary>
    ''' Double with no range check. A caller testing a percentage against it decides whether values
    ''' run from 0 to 1 or from 0 to 100.
    ''' </summary>
    Private emailPercentLimitField As Double
    
    ''' <summary>
    ''' Unset, it is Date.MinValue and is still written, as with every Date member here.
    ''' </summary>
    Private lLParametersDateTimeField As Date
    
    Private errorMessageField As String
    
    Public Property LLParametersID() As Integer
        Get
            Return Me.lLParametersIDField
        End Get
        Set
            Me.lLParametersIDField = value
        End Set
    End Property
    
    Public Property AutopublishReportID() As Long
        Get
            Return Me.autopublishReportIDField
        End Get
        Set
            Me.autopublishReportIDField = value
        End Set
    End Property
    
    Public Property LegendListID() As Integer
        Get
            Return Me.legendListIDField
        End Get
        Set
            Me.legendListIDField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property ShowRed() As Integer
        Get
            Return Me.showRedField
        End Get
        Set
            Me.showRedField = value
        End Set
    End Property
    
    Public Property ShowYellow() As Integer
        Get
            Return Me.showYellowField
        End Get
        Set
            Me.showYellowField = value
        End Set
    End Property
    
    Public Property ShowGreen() As Integer
        Get
            Return Me.showGreenField
        End Get
        Set
            Me.showGreenField = value
        End Set
    End Property
    
    Public Property SixSTD() As Integer
        Get
            Return Me.sixSTDField
        End Get
        Set
            Me.sixSTDField = value
        End Set
    End Property
    
    Public Property SixSTDValue() As Double
        Get
            Return Me.sixSTDValueField
        End Get
        Set
            Me.sixSTDValueField = value
        End Set
    End Property
    
    Public Property ShowWhite() As Integer
        Get
            Return Me.showWhiteField
        End Get
        Set
            Me.showWhiteField = value
        End Set
    End Property
    
    Public Property MeanShift() As Integer
        Get
            Return Me.meanShiftField
        End Get
        Set
            Me.meanShiftField = value
        End Set
    End Property
    
    Public Property Base() As Integer
        Get
            Return Me.baseField
        End Get
        Set
            Me.baseField = value
        End Set
    End Property
    
    Public Property Flag() As Integer
        Get
            Return Me.flagField
        End Get
        Set
            Me.flagField = value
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
    
    Public Property EmailAlert() As Integer
        Get
            Return Me.emailAlertField
        End Get
        Set
            Me.emailAlertField = value
        End Set
    End Property
    
    Public Property EmailPercentLimit() As Double
        Get
            Return Me.emailPercentLimitField
        End Get
        Set
            Me.emailPercentLimitField = value
        End Set
    End Property
    
    Public Property LLParametersDateTime() As Date
        Get
            Return Me.lLParametersDateTimeField
        End Get
        Set
            Me.lLParametersDateTimeField = value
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
''' Wrapper nesting a single LegendListParameters under the element name
''' SponserLegendListParameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendListParametersInformation
    Inherits Object
    
    Private sponserLegendListParametersField As LegendListParameters
    
    Public Property SponserLegendListParameters() As LegendListParameters
        Get
            Return Me.sponserLegendListParametersField
        End Get
        Set
            Me.sponserLegendListParametersField = value
        End Set
    End Property
End Class

''' <summary>
''' Legend list header: an Integer id, name, description, a timestamp, an Integer status and an
''' error message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendList
    Inherits Object
    
    Private legendListIDField As Integer
    
    Private legendListNameField As String
    
    Private legendListDescField As String
    
    Private legendListDateTimeField As Date
    
    ''' <summary>
    ''' Integer status stored without range checks. Its values are not tied to the Status codes used
    ''' by other types here.
    ''' </summary>
    Private legendListStatusField As Integer
    
    Private errorMessageField As String
    
    Public Property LegendListID() As Integer
        Get
            Return Me.legendListIDField
        End Get
        Set
            Me.legendListIDField = value
        End Set
    End Property
    
    Public Property LegendListName() As String
        Get
            Return Me.legendListNameField
        End Get
        Set
            Me.legendListNameField = value
        End Set
    End Property
    
    Public Property LegendListDesc() As String
        Get
            Return Me.legendListDescField
        End Get
        Set
            Me.legendListDescField = value
        End Set
    End Property
    
    Public Property LegendListDateTime() As Date
        Get
            Return Me.legendListDateTimeField
        End Get
        Set
            Me.legendListDateTimeField = value
        End Set
    End Property
    
    Public Property LegendListStatus() As Integer
        Get
            Return Me.legendListStatusField
        End Get
        Set
            Me.legendListStatusField = value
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
''' Wrapper nesting a single LegendList under the element name SponserLegendList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendListInformation
    Inherits Object
    
    Private sponserLegendListField As LegendList
    
    Public Property SponserLegendList() As LegendList
        Get
            Return Me.sponserLegendListField
        End Get
        Set
            Me.sponserLegendListField = value
        End Set
    End Property
End Class

''' <summary>
''' Setup record holding a Long id, naming and title strings, a creation Date, Integer status, run
''' type, run level and active values, the last run time and message, and a log file path. Every
''' member is set independently: SetupLastRunTime and LastRunMessage are not updated together by
''' this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLCSetup
    Inherits Object
    
    Private hLCSetupIDField As Long
    
    Private setupNameField As String
    
    Private setupTitleField As String
    
    Private setupSubTitleField As String
    
    Private setupDescriptionField As String
    
    Private setupDateTimeField As Date
    
    Private setupStatusField As Integer
    
    ''' <summary>
    ''' SetupRunType, SetupRunLevel and SetupActive are raw Integers. Any value round-trips, so a
    ''' consumer switching on them needs a default branch for codes it does not know.
    ''' </summary>
    Private setupRunTypeField As Integer
    
    Private setupRunLevelField As Integer
    
    Private setupActiveField As Integer
    
    ''' <summary>
    ''' Date.MinValue when never set. Comparing against Date.MinValue is the only way this type
    ''' shows that no run was recorded.
    ''' </summary>
    Private setupLastRunTimeField As Date
    
    Private lastRunMessageField As String
    
    ''' <summary>
    ''' Path text only. No directory or file is created or checked here.
    ''' </summary>
    Private logFilePathField As String
    
    Private errorMessageField As String
    
    Public Property HLCSetupID() As Long
        Get
            Return Me.hLCSetupIDField
        End Get
        Set
            Me.hLCSetupIDField = value
        End Set
    End Property
    
    Public Property SetupName() As String
        Get
            Return Me.setupNameField
        End Get
        Set
            Me.setupNameField = value
        End Set
    End Property
    
    Public Property SetupTitle() As String
        Get
            Return Me.setupTitleField
        End Get
        Set
            Me.setupTitleField = value
        End Set
    End Property
    
    Public Property SetupSubTitle() As String
        Get
            Return Me.setupSubTitleField
        End Get
        Set
            Me.setupSubTitleField = value
        End Set
    End Property
    
    Public Property SetupDescription() As String
        Get
            Return Me.setupDescriptionField
        End Get
        Set
            Me.setupDescriptionField = value
        End Set
    End Property
    
    Public Property SetupDateTime() As Date
        Get
            Return Me.setupDateTimeField
        End Get
        Set
            Me.setupDateTimeField = value
        End Set
    End Property
    
    Public Property SetupStatus() As Integer
        Get
            Return Me.setupStatusField
        End Get
        Set
            Me.setupStatusField = value
        End Set
    End Property
    
    Public Property SetupRunType() As Integer
        Get
            Return Me.setupRunTypeField
        End Get
        Set
            Me.setupRunTypeField = value
        End Set
    End Property
    
    Public Property SetupRunLevel() As Integer
        Get
            Return Me.setupRunLevelField
        End Get
        Set
            Me.setupRunLevelField = value
        End Set
    End Property
    
    Public Property SetupActive() As Integer
        Get
            Return Me.setupActiveField
        End Get
        Set
            Me.setupActiveField = value
        End Set
    End Property
    
    Public Property SetupLastRunTime() As Date
        Get
            Return Me.setupLastRunTimeField
        End Get
        Set
            Me.setupLastRunTimeField = value
        End Set
    End Property
    
    Public Property LastRunMessage() As String
        Get
            Return Me.lastRunMessageField
        End Get
        Set
            Me.lastRunMessageField = value
        End Set
    End Property
    
    Public Property LogFilePath() As String
        Get
            Return Me.logFilePathField
        End Get
        Set
            Me.logFilePathField = value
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
''' Wrapper nesting a single HLCSetup under the element name SponserHLCSetup. It follows the same
''' one-field pattern as every other wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLCSetupInformation
    Inherits Object
    
    Private sponserHLCSetupField As HLCSetup
    
    Public Property SponserHLCSetup() As HLCSetup
        Get
            Return Me.sponserHLCSetupField
        End Get
        Set
            Me.sponserHLCSetupField = value
        End Set
    End Property
End Class

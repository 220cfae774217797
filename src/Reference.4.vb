' Defines plain data classes that XmlSerializer turns into and out of XML elements in one shared
' XML namespace, in the shape a web service exchanges. Each class only stores values in private
' fields behind public read/write properties. Nothing here validates, computes or calls anything,
' so every rule about what a value means is kept by whatever fills these objects. Most records
' come with a one-property "Information" class that wraps them. Arrays of those wrappers nest
' records inside one another: an admin area report holds parts, a part holds inspections, and an
' inspection holds area counts. An unset number reads as zero, an unset string, array or object as
' Nothing, and an unset date as Date.MinValue.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The same five attributes precede every class below. XmlTypeAttribute fixes the XML namespace of
''' the type, and it has to match what the other side of the exchange uses, or XmlSerializer will
''' not match the elements when reading. SerializableAttribute lets runtime formatters copy the
''' private fields. DebuggerStepThroughAttribute makes the debugger step over these accessors, and
''' DesignerCategoryAttribute("code") makes the designer open the class as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SelectTblInformation
    Inherits Object
    
    ''' <summary>
    ''' Holds one SelectTbl. It stays Nothing until the setter runs, and while it is Nothing,
    ''' XmlSerializer writes no element for it.
    ''' </summary>
    Private sponserSelectTblField As SelectTbl
    
    ''' <summary>
    ''' XmlSerializer names the element after the property, not the private field, so renaming a
    ''' property changes the XML the other side reads. Renaming a field instead affects only runtime
    ''' formatters that copy fields by name.
    ''' </summary>
    Public Property SponserSelectTbl() As SelectTbl
        Get
            Return Me.sponserSelectTblField
        End Get
        Set
            ' The setter stores whatever it is given, including Nothing, with no check. The same
            ' holds for every setter in this file.
            Me.sponserSelectTblField = value
        End Set
    End Property
End Class

''' <summary>
''' InspPrgStatus carries one status record as five flat values. It declares no constructor, so it
''' gets the implicit parameterless one that XmlSerializer needs to create it while reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InspPrgStatus
    Inherits Object
    
    ''' <summary>
    ''' Integer fields start at 0, and XmlSerializer always writes value-type properties. So a
    ''' record that was never filled in still sends 0 for InspPrgStatusID, AccessLevel and
    ''' PrgStatus, and a reader cannot tell that 0 from a real 0.
    ''' </summary>
    Private inspPrgStatusIDField As Integer
    
    ''' <summary>
    ''' A Nothing string is left out of the XML, while an empty string is written as an empty
    ''' element and reads back as an empty string. The two cases therefore arrive differently at the
    ''' other side.
    ''' </summary>
    Private statusNameField As String
    
    Private descriptionField As String
    
    Private accessLevelField As Integer
    
    Private prgStatusField As Integer
    
    ''' <summary>
    ''' Reading a missing InspPrgStatusID element leaves the property at 0 rather than failing. A
    ''' caller that needs the value to be present must check for 0 itself.
    ''' </summary>
    Public Property InspPrgStatusID() As Integer
        Get
            Return Me.inspPrgStatusIDField
        End Get
        Set
            Me.inspPrgStatusIDField = value
        End Set
    End Property
    
    Public Property StatusName() As String
        Get
            Return Me.statusNameField
        End Get
        Set
            Me.statusNameField = value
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
    
    Public Property AccessLevel() As Integer
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
        End Set
    End Property
    
    Public Property PrgStatus() As Integer
        Get
            Return Me.prgStatusField
        End Get
        Set
            Me.prgStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' InspPrgStatusInformation adds one level of nesting around an InspPrgStatus. Serialized, it
''' yields the wrapper element, a SponserInspPrgStatus child, and the five status values beneath
''' that child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class InspPrgStatusInformation
    Inherits Object
    
    Private sponserInspPrgStatusField As InspPrgStatus
    
    ''' <summary>
    ''' The getter returns the stored InspPrgStatus itself, so changing that object's fields changes
    ''' what this wrapper will serialize next.
    ''' </summary>
    Public Property SponserInspPrgStatus() As InspPrgStatus
        Get
            Return Me.sponserInspPrgStatusField
        End Get
        Set
            Me.sponserInspPrgStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' MRStatistics is the widest record here. It holds IDs and names for data source, BU, supplier,
''' customer, program, part and MRAP, a report level and configuration, seven numbered groups of
''' Integer values, counters, a report-creation outcome and an error text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MRStatistics
    Inherits Object
    
    ''' <summary>
    ''' The IDs are Long, while DataIndex, MRReportLevel and MRConfigID are Integer. A value of
    ''' 3,000,000,000 fits a Long ID, but in an Integer element it makes XmlSerializer fail the
    ''' read, because Integer tops out at 2,147,483,647.
    ''' </summary>
    Private mRStatisticsIDField As Long
    
    ''' <summary>
    ''' A Date that is never set holds Date.MinValue. Date is a value type, so that value is still
    ''' written out; test for it before treating MRDate as a real date.
    ''' </summary>
    Private mRDateField As Date
    
    Private dataIndexField As Integer
    
    ''' <summary>
    ''' Each ID sits beside its own name field, such as DataSourceID with DataSourceName. Nothing
    ''' keeps a pair consistent, so code that changes one of them must change the other.
    ''' </summary>
    Private dataSourceIDField As Long
    
    Private dataSourceNameField As String
    
    Private bUIDField As Long
    
    Private bUNameField As String
    
    Private supplierIDField As Long
    
    Private supplierNameField As String
    
    Private customerIDField As Long
    
    Private customerNameField As String
    
    Private programIDField As Long
    
    Private programNameField As String
    
    Private partNumberIDField As Long
    
    Private partNumberNameField As String
    
    Private mRReportLevelField As Integer
    
    Private mRConfigIDField As Integer
    
    ''' <summary>
    ''' MRCP1 to MRCP5, like each later numbered group, are five separate Integer fields rather than
    ''' an array. Each slot becomes its own XML element, and code that loops over a group has to
    ''' read the five properties by name.
    ''' </summary>
    Private mRCP1Field As Integer
    
    Private mRCP2Field As Integer
    
    Private mRCP3Field As Integer
    
    Private mRCP4Field As Integer
    
    Private mRCP5Field As Integer
    
    ''' <summary>
    ''' Because these values are Integer, an incoming element such as 1.5 is not rounded.
    ''' XmlSerializer fails the whole read, so the other side must send whole numbers for every
    ''' numbered slot.
    ''' </summary>
    Private mRCPK1Field As Integer
    
    Private mRCPK2Field As Integer
    
    Private mRCPK3Field As Integer
    
    Private mRCPK4Field As Integer
    
    Private mRCPK5Field As Integer
    
    Private mRPP1Field As Integer
    
    Private mRPP2Field As Integer
    
    Private mRPP3Field As Integer
    
    Private mRPP4Field As Integer
    
    Private mRPP5Field As Integer
    
    Private mRPPK1Field As Integer
    
    Private mRPPK2Field As Integer
    
    Private mRPPK3Field As Integer
    
    Private mRPPK4Field As Integer
    
    Private mRPPK5Field As Integer
    
    ''' <summary>
    ''' MRSTD61 to MRSTD65 follow the same five-slot layout as the groups above, and their names are
    ''' used exactly as they stand.
    ''' </summary>
    Private mRSTD61Field As Integer
    
    Private mRSTD62Field As Integer
    
    Private mRSTD63Field As Integer
    
    Private mRSTD64Field As Integer
    
    Private mRSTD65Field As Integer
    
    Private mRDEV1Field As Integer
    
    Private mRDEV2Field As Integer
    
    Private mRDEV3Field As Integer
    
    Private mRDEV4Field As Integer
    
    Private mRDEV5Field As Integer
    
    ''' <summary>
    ''' With the RANGE group, the seven numbered groups (CP, CPK, PP, PPK, STD6, DEV, RANGE) come to
    ''' 7 × 5 = 35 Integer properties. Adding a sixth slot means a new field and property in each
    ''' group, and the other side must expect the new elements.
    ''' </summary>
    Private mRRANGE1Field As Integer
    
    Private mRRANGE2Field As Integer
    
    Private mRRANGE3Field As Integer
    
    Private mRRANGE4Field As Integer
    
    Private mRRANGE5Field As Integer
    
    ''' <summary>
    ''' MRVALUES, MRNOVALUES, MRFEATURES and MRINSPEC are separate counters, and no relation between
    ''' them is enforced. For example, nothing checks that MRVALUES plus MRNOVALUES matches any
    ''' other field.
    ''' </summary>
    Private mRVALUESField As Integer
    
    Private mRNOVALUESField As Integer
    
    Private mRFEATURESField As Integer
    
    Private mRINSPECField As Integer
    
    Private mRSTATUSField As Integer
    
    ''' <summary>
    ''' The report-creation outcome is split into a numeric status and three strings. A status can
    ''' therefore arrive with the message, name and type left as Nothing, and readers should allow
    ''' for that.
    ''' </summary>
    Private mRREPORTCREATEDSTATUSField As Integer
    
    Private mRREPORTCREATEDMESSAGEField As String
    
    Private mRREPORTCREATEDNAMEField As String
    
    Private mRREPORTCREATEDTYPEField As String
    
    ''' <summary>
    ''' MRAPID is a Long paired with the MRAPName string, following the same ID-and-name pattern as
    ''' the fields above.
    ''' </summary>
    Private mRAPIDField As Long
    
    Private mRAPNameField As String
    
    Private mRUSELEVELField As Integer
    
    ''' <summary>
    ''' ErrorMessage is serialized like any other string member. This class never sets it, so
    ''' whatever fills the object decides when it carries text.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property MRStatisticsID() As Long
        Get
            Return Me.mRStatisticsIDField
        End Get
        Set
            Me.mRStatisticsIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Since MRDate is always written, an unfilled record sends Date.MinValue rather than leaving
    ''' the element out.
    ''' </summary>
    Public Property MRDate() As Date
        Get
            Return Me.mRDateField
        End Get
        Set
            Me.mRDateField = value
        End Set
    End Property
    
    Public Property DataIndex() As Integer
        Get
            Return Me.dataIndexField
        End Get
        Set
            Me.dataIndexField = value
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
    
    Public Property DataSourceName() As String
        Get
            Return Me.dataSourceNameField
        End Get
        Set
            Me.dataSourceNameField = value
        End Set
    End Property
    
    Public Property BUID() As Long
        Get
            Return Me.bUIDField
        End Get
        Set
            Me.bUIDField = value
        End Set
    End Property
    
    Public Property BUName() As String
        Get
            Return Me.bUNameField
        End Get
        Set
            Me.bUNameField = value
        End Set
    End Property
    
    Public Property SupplierID() As Long
        Get
            Return Me.supplierIDField
        End Get
        Set
            Me.supplierIDField = value
        End Set
    End Property
    
    Public Property SupplierName() As String
        Get
            Return Me.supplierNameField
        End Get
        Set
            Me.supplierNameField = value
        End Set
    End Property
    
    Public Property CustomerID() As Long
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerName() As String
        Get
            Return Me.customerNameField
        End Get
        Set
            Me.customerNameField = value
        End Set
    End Property
    
    Public Property ProgramID() As Long
        Get
            Return Me.programIDField
        End Get
        Set
            Me.programIDField = value
        End Set
    End Property
    
    Public Property ProgramName() As String
        Get
            Return Me.programNameField
        End Get
        Set
            Me.programNameField = value
        End Set
    End Property
    
    Public Property PartNumberID() As Long
        Get
            Return Me.partNumberIDField
        End Get
        Set
            Me.partNumberIDField = value
        End Set
    End Property
    
    Public Property PartNumberName() As String
        Get
            Return Me.partNumberNameField
        End Get
        Set
            Me.partNumberNameField = value
        End Set
    End Property
    
    Public Property MRReportLevel() As Integer
        Get
            Return Me.mRReportLevelField
        End Get
        Set
            Me.mRReportLevelField = value
        End Set
    End Property
    
    Public Property MRConfigID() As Integer
        Get
            Return Me.mRConfigIDField
        End Get
        Set
            Me.mRConfigIDField = value
        End Set
    End Property
    
    Public Property MRCP1() As Integer
        Get
            Return Me.mRCP1Field
        End Get
        Set
            Me.mRCP1Field = value
        End Set
    End Property
    
    Public Property MRCP2() As Integer
        Get
            Return Me.mRCP2Field
        End Get
        Set
            Me.mRCP2Field = value
        End Set
    End Property
    
    Public Property MRCP3() As Integer
        Get
            Return Me.mRCP3Field
        End Get
        Set
            Me.mRCP3Field = value
        End Set
    End Property
    
    Public Property MRCP4() As Integer
        Get
            Return Me.mRCP4Field
        End Get
        Set
            Me.mRCP4Field = value
        End Set
    End Property
    
    Public Property MRCP5() As Integer
        Get
            Return Me.mRCP5Field
        End Get
        Set
            Me.mRCP5Field = value
        End Set
    End Property
    
    Public Property MRCPK1() As Integer
        Get
            Return Me.mRCPK1Field
        End Get
        Set
            Me.mRCPK1Field = value
        End Set
    End Property
    
    Public Property MRCPK2() As Integer
        Get
            Return Me.mRCPK2Field
        End Get
        Set
            Me.mRCPK2Field = value
        End Set
    End Property
    
    Public Property MRCPK3() As Integer
        Get
            Return Me.mRCPK3Field
        End Get
        Set
            Me.mRCPK3Field = value
        End Set
    End Property
    
    Public Property MRCPK4() As Integer
        Get
            Return Me.mRCPK4Field
        End Get
        Set
            Me.mRCPK4Field = value
        End Set
    End Property
    
    Public Property MRCPK5() As Integer
        Get
            Return Me.mRCPK5Field
        End Get
        Set
            Me.mRCPK5Field = value
        End Set
    End Property
    
    Public Property MRPP1() As Integer
        Get
            Return Me.mRPP1Field
        End Get
        Set
            Me.mRPP1Field = value
        End Set
    End Property
    
    Public Property MRPP2() As Integer
        Get
            Return Me.mRPP2Field
        End Get
        Set
            Me.mRPP2Field = value
        End Set
    End Property
    
    Public Property MRPP3() As Integer
        Get
            Return Me.mRPP3Field
        End Get
        Set
            Me.mRPP3Field = value
        End Set
    End Property
    
    Public Property MRPP4() As Integer
        Get
            Return Me.mRPP4Field
        End Get
        Set
            Me.mRPP4Field = value
        End Set
    End Property
    
    Public Property MRPP5() As Integer
        Get
            Return Me.mRPP5Field
        End Get
        Set
            Me.mRPP5Field = value
        End Set
    End Property
    
    Public Property MRPPK1() As Integer
        Get
            Return Me.mRPPK1Field
        End Get
        Set
            Me.mRPPK1Field = value
        End Set
    End Property
    
    Public Property MRPPK2() As Integer
        Get
            Return Me.mRPPK2Field
        End Get
        Set
            Me.mRPPK2Field = value
        End Set
    End Property
    
    Public Property MRPPK3() As Integer
        Get
            Return Me.mRPPK3Field
        End Get
        Set
            Me.mRPPK3Field = value
        End Set
    End Property
    
    Public Property MRPPK4() As Integer
        Get
            Return Me.mRPPK4Field
        End Get
        Set
            Me.mRPPK4Field = value
        End Set
    End Property
    
    Public Property MRPPK5() As Integer
        Get
            Return Me.mRPPK5Field
        End Get
        Set
            Me.mRPPK5Field = value
        End Set
    End Property
    
    Public Property MRSTD61() As Integer
        Get
            Return Me.mRSTD61Field
        End Get
        Set
            Me.mRSTD61Field = value
        End Set
    End Property
    
    Public Property MRSTD62() As Integer
        Get
            Return Me.mRSTD62Field
        End Get
        Set
            Me.mRSTD62Field = value
        End Set
    End Property
    
    Public Property MRSTD63() As Integer
        Get
            Return Me.mRSTD63Field
        End Get
        Set
            Me.mRSTD63Field = value
        End Set
    End Property
    
    Public Property MRSTD64() As Integer
        Get
            Return Me.mRSTD64Field
        End Get
        Set
            Me.mRSTD64Field = value
        End Set
    End Property
    
    Public Property MRSTD65() As Integer
        Get
            Return Me.mRSTD65Field
        End Get
        Set
            Me.mRSTD65Field = value
        End Set
    End Property
    
    Public Property MRDEV1() As Integer
        Get
            Return Me.mRDEV1Field
        End Get
        Set
            Me.mRDEV1Field = value
        End Set
    End Property
    
    Public Property MRDEV2() As Integer
        Get
            Return Me.mRDEV2Field
        End Get
        Set
            Me.mRDEV2Field = value
        End Set
    End Property
    
    Public Property MRDEV3() As Integer
        Get
            Return Me.mRDEV3Field
        End Get
        Set
            Me.mRDEV3Field = value
        End Set
    End Property
    
    Public Property MRDEV4() As Integer
        Get
            Return Me.mRDEV4Field
        End Get
        Set
            Me.mRDEV4Field = value
        End Set
    End Property
    
    Public Property MRDEV5() As Integer
        Get
            Return Me.mRDEV5Field
        End Get
        Set
            Me.mRDEV5Field = value
        End Set
    End Property
    
    Public Property MRRANGE1() As Integer
        Get
            Return Me.mRRANGE1Field
        End Get
        Set
            Me.mRRANGE1Field = value
        End Set
    End Property
    
    Public Property MRRANGE2() As Integer
        Get
            Return Me.mRRANGE2Field
        End Get
        Set
            Me.mRRANGE2Field = value
        End Set
    End Property
    
    Public Property MRRANGE3() As Integer
        Get
            Return Me.mRRANGE3Field
        End Get
        Set
            Me.mRRANGE3Field = value
        End Set
    End Property
    
    Public Property MRRANGE4() As Integer
        Get
            Return Me.mRRANGE4Field
        End Get
        Set
            Me.mRRANGE4Field = value
        End Set
    End Property
    
    Public Property MRRANGE5() As Integer
        Get
            Return Me.mRRANGE5Field
        End Get
        Set
            Me.mRRANGE5Field = value
        End Set
    End Property
    
    Public Property MRVALUES() As Integer
        Get
            Return Me.mRVALUESField
        End Get
        Set
            Me.mRVALUESField = value
        End Set
    End Property
    
    Public Property MRNOVALUES() As Integer
        Get
            Return Me.mRNOVALUESField
        End Get
        Set
            Me.mRNOVALUESField = value
        End Set
    End Property
    
    Public Property MRFEATURES() As Integer
        Get
            Return Me.mRFEATURESField
        End Get
        Set
            Me.mRFEATURESField = value
        End Set
    End Property
    
    Public Property MRINSPEC() As Integer
        Get
            Return Me.mRINSPECField
        End Get
        Set
            Me.mRINSPECField = value
        End Set
    End Property
    
    Public Property MRSTATUS() As Integer
        Get
            Return Me.mRSTATUSField
        End Get
        Set
            Me.mRSTATUSField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDSTATUS() As Integer
        Get
            Return Me.mRREPORTCREATEDSTATUSField
        End Get
        Set
            Me.mRREPORTCREATEDSTATUSField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDMESSAGE() As String
        Get
            Return Me.mRREPORTCREATEDMESSAGEField
        End Get
        Set
            Me.mRREPORTCREATEDMESSAGEField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDNAME() As String
        Get
            Return Me.mRREPORTCREATEDNAMEField
        End Get
        Set
            Me.mRREPORTCREATEDNAMEField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDTYPE() As String
        Get
            Return Me.mRREPORTCREATEDTYPEField
        End Get
        Set
            Me.mRREPORTCREATEDTYPEField = value
        End Set
    End Property
    
    Public Property MRAPID() As Long
        Get
            Return Me.mRAPIDField
        End Get
        Set
            Me.mRAPIDField = value
        End Set
    End Property
    
    Public Property MRAPName() As String
        Get
            Return Me.mRAPNameField
        End Get
        Set
            Me.mRAPNameField = value
        End Set
    End Property
    
    Public Property MRUSELEVEL() As Integer
        Get
            Return Me.mRUSELEVELField
        End Get
        Set
            Me.mRUSELEVELField = value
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
''' MRStatisticsReportInformation wraps one MRStatistics, so a list of statistics rows can be an
''' array of these wrappers, as LifeCycleDataDetailInformation uses it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MRStatisticsReportInformation
    Inherits Object
    
    ''' <summary>
    ''' A Nothing here yields a wrapper element with no SponserMRStatisticsReport child. Code
    ''' reading the array must check each wrapper's inner object as well as the wrapper itself.
    ''' </summary>
    Private sponserMRStatisticsReportField As MRStatistics
    
    Public Property SponserMRStatisticsReport() As MRStatistics
        Get
            Return Me.sponserMRStatisticsReportField
        End Get
        Set
            Me.sponserMRStatisticsReportField = value
        End Set
    End Property
End Class

''' <summary>
''' LifeCycleDataDetailInformation groups statistics rows under one report and one unit. It holds
''' the report and unit IDs, the unit's name and image text, the row array, and a separate error
''' text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LifeCycleDataDetailInformation
    Inherits Object
    
    Private mRStatisticsReportIDField As Long
    
    Private mRStatisticsReportUnitIDField As Long
    
    Private mRStatisticsReportUnitNameField As String
    
    ''' <summary>
    ''' The unit image is held as a String, so any image data or reference travels as text. This
    ''' class neither encodes nor checks it.
    ''' </summary>
    Private mRStatisticsReportUnitImageField As String
    
    ''' <summary>
    ''' Each array entry adds two XML levels: a MRStatisticsReportInformation element, then its
    ''' SponserMRStatisticsReport child holding the row. So two rows give two wrapper elements under
    ''' MRStatisticsInformationListInfo, each with one row inside.
    ''' </summary>
    Private mRStatisticsInformationListInfoField() As MRStatisticsReportInformation
    
    Private mRStatisticsReportErrorMessageField As String
    
    Public Property MRStatisticsReportID() As Long
        Get
            Return Me.mRStatisticsReportIDField
        End Get
        Set
            Me.mRStatisticsReportIDField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportUnitID() As Long
        Get
            Return Me.mRStatisticsReportUnitIDField
        End Get
        Set
            Me.mRStatisticsReportUnitIDField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportUnitName() As String
        Get
            Return Me.mRStatisticsReportUnitNameField
        End Get
        Set
            Me.mRStatisticsReportUnitNameField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportUnitImage() As String
        Get
            Return Me.mRStatisticsReportUnitImageField
        End Get
        Set
            Me.mRStatisticsReportUnitImageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter hands back the stored array, not a copy, so changing an element through it
    ''' changes this object. Setting Nothing drops the list element from the XML, while an empty
    ''' array still writes an empty list element.
    ''' </summary>
    Public Property MRStatisticsInformationListInfo() As MRStatisticsReportInformation()
        Get
            Return Me.mRStatisticsInformationListInfoField
        End Get
        Set
            Me.mRStatisticsInformationListInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This error text belongs to the detail block and is separate from LifeCycleData.ErrorMessage,
    ''' so the two can differ for the same report.
    ''' </summary>
    Public Property MRStatisticsReportErrorMessage() As String
        Get
            Return Me.mRStatisticsReportErrorMessageField
        End Get
        Set
            Me.mRStatisticsReportErrorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' LifeCycleData is one life-cycle report. It holds an ID, a Reporting-by code, name and interval
''' text, three text values, a DateIntInfo array, one detail block of statistics rows and an error
''' text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LifeCycleData
    Inherits Object
    
    Private lifeCycleDataIDField As Long
    
    ''' <summary>
    ''' ReportBy is an Integer code; no set of allowed values is enforced here, and an unset value
    ''' reads as 0.
    ''' </summary>
    Private reportByField As Integer
    
    Private reportNameField As String
    
    Private reportIntervalNameField As String
    
    ''' <summary>
    ''' The interval value is kept as a String alongside its name, so it reaches callers without
    ''' numeric parsing and any conversion is theirs to do.
    ''' </summary>
    Private reportIntervalValueField As String
    
    ''' <summary>
    ''' PIST, PP and PPK are Strings, unlike the Integer slots in MRStatistics. Text such as "1.33"
    ''' passes through unchanged here, where it would fail to read into an Integer.
    ''' </summary>
    Private pISTField As String
    
    Private ppField As String
    
    Private pPKField As String
    
    ''' <summary>
    ''' The DateIntInfo entries are stored as a plain array with no order or count enforced, and the
    ''' array is Nothing until set.
    ''' </summary>
    Private dateIntInfoListInfoField() As DateIntInfo
    
    ''' <summary>
    ''' LCDDetailsInfo is a single nested object, not an array. One LifeCycleData carries at most
    ''' one detail block, which in turn may hold many statistics rows.
    ''' </summary>
    Private lCDDetailsInfoField As LifeCycleDataDetailInformation
    
    Private errorMessageField As String
    
    Public Property LifeCycleDataID() As Long
        Get
            Return Me.lifeCycleDataIDField
        End Get
        Set
            Me.lifeCycleDataIDField = value
        End Set
    End Property
    
    Public Property ReportBy() As Integer
        Get
            Return Me.reportByField
        End Get
        Set
            Me.reportByField = value
        End Set
    End Property
    
    Public Property ReportName() As String
        Get
            Return Me.reportNameField
        End Get
        Set
            Me.reportNameField = value
        End Set
    End Property
    
    Public Property ReportIntervalName() As String
        Get
            Return Me.reportIntervalNameField
        End Get
        Set
            Me.reportIntervalNameField = value
        End Set
    End Property
    
    Public Property ReportIntervalValue() As String
        Get
            Return Me.reportIntervalValueField
        End Get
        Set
            Me.reportIntervalValueField = value
        End Set
    End Property
    
    Public Property PIST() As String
        Get
            Return Me.pISTField
        End Get
        Set
            Me.pISTField = value
        End Set
    End Property
    
    Public Property PP() As String
        Get
            Return Me.ppField
        End Get
        Set
            Me.ppField = value
        End Set
    End Property
    
    Public Property PPK() As String
        Get
            Return Me.pPKField
        End Get
        Set
            Me.pPKField = value
        End Set
    End Property
    
    Public Property DateIntInfoListInfo() As DateIntInfo()
        Get
            Return Me.dateIntInfoListInfoField
        End Get
        Set
            Me.dateIntInfoListInfoField = value
        End Set
    End Property
    
    Public Property LCDDetailsInfo() As LifeCycleDataDetailInformation
        Get
            Return Me.lCDDetailsInfoField
        End Get
        Set
            Me.lCDDetailsInfoField = value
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
''' LifeCycleDataInformation wraps one LifeCycleData, so the path to a statistics row is
''' SponserLifeCycleData.LCDDetailsInfo.MRStatisticsInformationListInfo(i).SponserMRStatisticsReport.
''' Any step on that path may be Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LifeCycleDataInformation
    Inherits Object
    
    Private sponserLifeCycleDataField As LifeCycleData
    
    Public Property SponserLifeCycleData() As LifeCycleData
        Get
            Return Me.sponserLifeCycleDataField
        End Get
        Set
            Me.sponserLifeCycleDataField = value
        End Set
    End Property
End Class

''' <summary>
''' AreaReport is the innermost record of the admin area report tree: one area name and its count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AreaReport
    Inherits Object
    
    Private areaNameField As String
    
    ''' <summary>
    ''' AreaCount defaults to 0, and a missing element reads back as 0, so an area with no count
    ''' cannot be told from one counted as zero.
    ''' </summary>
    Private areaCountField As Integer
    
    Public Property AreaName() As String
        Get
            Return Me.areaNameField
        End Get
        Set
            Me.areaNameField = value
        End Set
    End Property
    
    Public Property AreaCount() As Integer
        Get
            Return Me.areaCountField
        End Get
        Set
            Me.areaCountField = value
        End Set
    End Property
End Class

''' <summary>
''' AreaReportInformation wraps one AreaReport so that an inspection can list its areas as an array
''' of these wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AreaReportInformation
    Inherits Object
    
    Private sponserAreaReportField As AreaReport
    
    Public Property SponserAreaReport() As AreaReport
        Get
            Return Me.sponserAreaReportField
        End Get
        Set
            Me.sponserAreaReportField = value
        End Set
    End Property
End Class

''' <summary>
''' AdminAreaInspReport is one inspection inside a part. It holds the inspection's ID and name, its
''' list of areas and a separate trace-field count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AdminAreaInspReport
    Inherits Object
    
    Private inspIDField As Long
    
    Private inspNameField As String
    
    ''' <summary>
    ''' Each area adds two XML levels: an AreaReportInformation element and its SponserAreaReport
    ''' child.
    ''' </summary>
    Private areaReportInfoField() As AreaReportInformation
    
    ''' <summary>
    ''' NoOfTracefields is stored on its own and is not derived from AreaReportInfo. Its value and
    ''' the array's length can differ unless the filler keeps them in step.
    ''' </summary>
    Private noOfTracefieldsField As Integer
    
    Public Property InspID() As Long
        Get
            Return Me.inspIDField
        End Get
        Set
            Me.inspIDField = value
        End Set
    End Property
    
    Public Property InspName() As String
        Get
            Return Me.inspNameField
        End Get
        Set
            Me.inspNameField = value
        End Set
    End Property
    
    Public Property AreaReportInfo() As AreaReportInformation()
        Get
            Return Me.areaReportInfoField
        End Get
        Set
            Me.areaReportInfoField = value
        End Set
    End Property
    
    Public Property NoOfTracefields() As Integer
        Get
            Return Me.noOfTracefieldsField
        End Get
        Set
            Me.noOfTracefieldsField = value
        End Set
    End Property
End Class

''' <summary>
''' AdminAreaInspReportInformation wraps one inspection so that a part can hold its inspections as
''' an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AdminAreaInspReportInformation
    Inherits Object
    
    Private sponserAdminAreaInspReportField As AdminAreaInspReport
    
    Public Property SponserAdminAreaInspReport() As AdminAreaInspReport
        Get
            Return Me.sponserAdminAreaInspReportField
        End Get
        Set
            Me.sponserAdminAreaInspReportField = value
        End Set
    End Property
End Class

''' <summary>
''' AdminAreaPartReport is one part inside an admin area report, with its ID, name and inspection
''' list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AdminAreaPartReport
    Inherits Object
    
    Private partIDField As Long
    
    Private partNameField As String
    
    ''' <summary>
    ''' The inspection array may be Nothing or empty; nothing here requires a part to have any
    ''' inspections.
    ''' </summary>
    Private inspListField() As AdminAreaInspReportInformation
    
    Public Property PartID() As Long
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
        End Set
    End Property
    
    Public Property PartName() As String
        Get
            Return Me.partNameField
        End Get
        Set
            Me.partNameField = value
        End Set
    End Property
    
    Public Property InspList() As AdminAreaInspReportInformation()
        Get
            Return Me.inspListField
        End Get
        Set
            Me.inspListField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AdminAreaPartInformation
    Inherits Object
    
    Private sponserAdminAreaPartReportField As AdminAreaPartReport
    
    Public Property SponserAdminAreaPartReport() As AdminAreaPartReport
        Get
            Return Me.sponserAdminAreaPartReportField
        End Get
        Set
            Me.sponserAdminAreaPartReportField = value
        End Set
    End Property
End Class

''' <summary>
''' AdminAreaReport is the top of the area tree. With 2 parts, 3 inspections per part and 4 areas
''' per inspection, it reaches 2 × 3 × 4 = 24 AreaReport objects. Each one is found through
''' PartReportInfo(i).SponserAdminAreaPartReport.InspList(j).SponserAdminAreaInspReport.AreaReportInfo(k).SponserAreaReport.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AdminAreaReport
    Inherits Object
    
    Private adminAreaReportIDField As Long
    
    ''' <summary>
    ''' DsID is a Long ID paired with the DsName string; the two are set separately and nothing
    ''' keeps them consistent.
    ''' </summary>
    Private dsIDField As Long
    
    Private dsNameField As String
    
    ''' <summary>
    ''' Every level of the tree below is an array of wrappers, and either the array or a wrapper's
    ''' inner object may be Nothing. Code walking the tree must check both at each of the three
    ''' levels.
    ''' </summary>
    Private partReportInfoField() As AdminAreaPartInformation
    
    Public Property AdminAreaReportID() As Long
        Get
            Return Me.adminAreaReportIDField
        End Get
        Set
            Me.adminAreaReportIDField = value
        End Set
    End Property
    
    Public Property DsID() As Long
        Get
            Return Me.dsIDField
        End Get
        Set
            Me.dsIDField = value
        End Set
    End Property
    
    Public Property DsName() As String
        Get
            Return Me.dsNameField
        End Get
        Set
            Me.dsNameField = value
        End Set
    End Property
    
    Public Property PartReportInfo() As AdminAreaPartInformation()
        Get
            Return Me.partReportInfoField
        End Get
        Set
            Me.partReportInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' AdminAreaReportInformation wraps a whole AdminAreaReport, adding one more element level above
''' the tree.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AdminAreaReportInformation
    Inherits Object
    
    Private sponserAdminAreaReportField As AdminAreaReport
    
    Public Property SponserAdminAreaReport() As AdminAreaReport
        Get
            Return Me.sponserAdminAreaReportField
        End Get
        Set
            Me.sponserAdminAreaReportField = value
        End Set
    End Property
End Class

''' <summary>
''' DailyUserInformation is one user's activity: the user's ID, login ID and name, an error text and
''' an array of activity entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DailyUserInformation
    Inherits Object
    
    ''' <summary>
    ''' UserID is a Long, while UserLoginID is free text; the two are stored independently.
    ''' </summary>
    Private userIDField As Long
    
    Private userLoginIDField As String
    
    Private userNameField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' The entries are wrapped ActivityUser records stored as a plain array, with no order or count
    ''' enforced. Each entry carries its own WebUserID, and nothing checks it against UserID above.
    ''' </summary>
    Private sponserActivityUserField() As ActivityUserInformation
    
    Public Property UserID() As Long
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    Public Property UserLoginID() As String
        Get
            Return Me.userLoginIDField
        End Get
        Set
            Me.userLoginIDField = value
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
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    Public Property SponserActivityUser() As ActivityUserInformation()
        Get
            Return Me.sponserActivityUserField
        End Get
        Set
            Me.sponserActivityUserField = value
        End Set
    End Property
End Class

''' <summary>
''' ActivityUserInformation wraps one ActivityUser so activity entries can be carried as an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ActivityUserInformation
    Inherits Object
    
    Private sponserActivityUserField As ActivityUser
    
    Public Property SponserActivityUser() As ActivityUser
        Get
            Return Me.sponserActivityUserField
        End Get
        Set
            Me.sponserActivityUserField = value
        End Set
    End Property
End Class

''' <summary>
''' ActivityUser is one logged activity. It holds IDs, the web user's name, the activity type, time
''' and machine, a numeric status and level, free-text fields and an error text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ActivityUser
    Inherits Object
    
    Private activityIDField As Long
    
    Private webUserIDField As Long
    
    Private webUserNameField As String
    
    Private activityTypeField As String
    
    ''' <summary>
    ''' ActivityDateTime is a Date, so an unset entry is written as Date.MinValue rather than being
    ''' left out.
    ''' </summary>
    Private activityDateTimeField As Date
    
    Private loginMachineField As String
    
    ''' <summary>
    ''' ActivityStatus and ActivityLevel are Integer codes with no allowed range enforced here, and
    ''' both read as 0 when absent.
    ''' </summary>
    Private activityStatusField As Integer
    
    ''' <summary>
    ''' ActivityString, Description and KeyString are separate free-text fields, and this class
    ''' places no format or length limit on any of them.
    ''' </summary>
    Private activityStringField As String
    
    Private activityLevelField As Integer
    
    Private descriptionField As String
    
    Private errorMessageField As String
    
    Private keyStringField As String
    
    Public Property ActivityID() As Long
        Get
            Return Me.activityIDField
        End Get
        Set
            Me.activityIDField = value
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
    
    Public Property WebUserName() As String
        Get
            Return Me.webUserNameField
        End Get
        Set
            Me.webUserNameField = value
        End Set
    End Property
    
    Public Property ActivityType() As String
        Get
            Return Me.activityTypeField
        End Get
        Set
            Me.activityTypeField = value
        End Set
    End Property
    
    Public Property ActivityDateTime() As Date
        Get
            Return Me.activityDateTimeField
        End Get
        Set
            Me.activityDateTimeField = value
        End Set
    End Property
    
    Public Property LoginMachine() As String
        Get
            Return Me.loginMachineField
        End Get
        Set
            Me.loginMachineField = value
        End Set
    End Property
    
    Public Property ActivityStatus() As Integer
        Get
            Return Me.activityStatusField
        End Get
        Set
            Me.activityStatusField = value
        End Set
    End Property
    
    Public Property ActivityString() As String
        Get
            Return Me.activityStringField
        End Get
        Set
            Me.activityStringField = value
        End Set
    End Property
    
    Public Property ActivityLevel() As Integer
        Get
            Return Me.activityLevelField
        End Get
        Set
            Me.activityLevelField = value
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
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    Public Property KeyString() As String
        Get
            Return Me.keyStringField
        End Get
        Set
            Me.keyStringField = value
        End Set
    End Property
End Class

''' <summary>
''' DailyUserActivityInformation wraps one DailyUserInformation. Reaching a single activity takes
''' DailySponserActivityUser.SponserActivityUser(i).SponserActivityUser.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DailyUserActivityInformation
    Inherits Object
    
    Private dailySponserActivityUserField As DailyUserInformation
    
    Public Property DailySponserActivityUser() As DailyUserInformation
        Get
            Return Me.dailySponserActivityUserField
        End Get
        Set
            Me.dailySponserActivityUserField = value
        End Set
    End Property
End Class

''' <summary>
''' EmailActivity is one e-mail record: an ID, the module it came from, sender name and address,
''' receivers, subject, dispatch status, date and an error text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EmailActivity
    Inherits Object
    
    Private emailActivityIDField As Long
    
    Private activityModuleField As String
    
    Private senderNameField As String
    
    Private senderEmailIDField As String
    
    ''' <summary>
    ''' All receivers travel in one String. This class imposes no separator or format, so splitting
    ''' it into addresses is left to the code that reads it.
    ''' </summary>
    Private receiverEmailsField As String
    
    Private activitySubjectField As String
    
    ''' <summary>
    ''' DispatchStatus is text rather than a number, so status values are compared as strings by
    ''' whatever consumes them.
    ''' </summary>
    Private dispatchStatusField As String
    
    ''' <summary>
    ''' ActivityDate is a Date value type, so an unset record still sends Date.MinValue.
    ''' </summary>
    Private activityDateField As Date
    
    Private errorMessageField As String
    
    Public Property EmailActivityID() As Long
        Get
            Return Me.emailActivityIDField
        End Get
        Set
            Me.emailActivityIDField = value
        End Set
    End Property
    
    Public Property ActivityModule() As String
        Get
            Return Me.activityModuleField
        End Get
        Set
            Me.activityModuleField = value
        End Set
    End Property
    
    Public Property SenderName() As String
        Get
            Return Me.senderNameField
        End Get
        Set
            Me.senderNameField = value
        End Set
    End Property
    
    Public Property SenderEmailID() As String
        Get
            Return Me.senderEmailIDField
        End Get
        Set
            Me.senderEmailIDField = value
        End Set
    End Property
    
    Public Property ReceiverEmails() As String
        Get
            Return Me.receiverEmailsField
        End Get
        Set
            Me.receiverEmailsField = value
        End Set
    End Property
    
    Public Property ActivitySubject() As String
        Get
            Return Me.activitySubjectField
        End Get
        Set
            Me.activitySubjectField = value
        End Set
    End Property
    
    Public Property DispatchStatus() As String
        Get
            Return Me.dispatchStatusField
        End Get
        Set
            Me.dispatchStatusField = value
        End Set
    End Property
    
    Public Property ActivityDate() As Date
        Get
            Return Me.activityDateField
        End Get
        Set
            Me.activityDateField = value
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
''' EmailActivityInformation wraps one EmailActivity, in the same wrapper pattern as the other
''' records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EmailActivityInformation
    Inherits Object
    
    Private sponserEmailActivityField As EmailActivity
    
    ''' <summary>
    ''' The getter returns the stored EmailActivity itself, and a Nothing value leaves the
    ''' SponserEmailActivity element out of the XML.
    ''' </summary>
    Public Property SponserEmailActivity() As EmailActivity
        Get
            Return Me.sponserEmailActivityField
        End Get
        Set
            Me.sponserEmailActivityField = value
        End Set
    End Property
End Class

' Plain data holders that the XmlSerializer reads and writes as XML in the tempuri.org namespace.
' AreaTbl holds one area's ID, index, name and error text. AreaTblInformation wraps a single
' AreaTbl under a SponserAreaTbl element. SelectTbl holds one selection's ID, name, description
' and status. Each property only reads or writes its own backing field, so there is no shared
' state and no required order of calls.
#Region " Selection API"
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class AreaTbl
    ''' <summary>
    ''' The serializer needs a public parameterless constructor. Adding a constructor with
    ''' parameters removes the implicit one unless a parameterless one is also declared.
    ''' </summary>
    Private areaIDField As Integer
    ''' <summary>
    ''' Integer like the ID, so the existing rule about integers always being written applies here
    ''' as well.
    ''' </summary>
    Private areaIndexField As Integer
    Private areaNameField As String
    ''' <summary>
    ''' A null string member is left out of the XML by the serializer, so an unset message comes
    ''' back as Nothing rather than as an empty string.
    ''' </summary>
    Private areaErrorMessageField As String

    ''' <summary>
    ''' The serializer uses each public property name as the XML element name, so renaming a
    ''' property here changes the wire format that the other side expects.
    ''' </summary>
    Public Property AreaID() As Integer
        Get
            Return Me.areaIDField
        End Get
        Set(value As Integer)
            Me.areaIDField = value
        End Set
    End Property

    Public Property AreaIndex() As Integer
        Get
            Return Me.areaIndexField
        End Get
        Set(value As Integer)
            Me.areaIndexField = value
        End Set
    End Property

    Public Property AreaName() As String
        Get
            Return Me.areaNameField
        End Get
        Set(value As String)
            Me.areaNameField = value
        End Set
    End Property

    Public Property AreaErrorMessage() As String
        Get
            Return Me.areaErrorMessageField
        End Get
        Set(value As String)
            Me.areaErrorMessageField = value
        End Set
    End Property

End Class
''' <summary>
''' Wraps one AreaTbl. An array of these serializes as repeated AreaTblInformation elements,
''' each holding a SponserAreaTbl element.
''' </summary>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class AreaTblInformation
    ''' <summary>
    ''' Stays Nothing until it is assigned, and then no inner element is written, so readers must
    ''' check it before touching its members.
    ''' </summary>
    Private sponserAreaTblField As AreaTbl

    ''' <summary>
    ''' The element keeps the spelling SponserAreaTbl, and correcting that name would change the
    ''' XML.
    ''' </summary>
    Public Property SponserAreaTbl() As AreaTbl
        Get
            Return Me.sponserAreaTblField
        End Get
        Set(value As AreaTbl)
            Me.sponserAreaTblField = value
        End Set
    End Property
End Class
''' <summary>
''' The XmlType namespace must match the one the peer uses, or elements fail to bind and come back
''' with default values.
''' </summary>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class SelectTbl
    ''' <summary>
    ''' Integer elements are always written, even when unset. A value the sender never set
    ''' therefore reads back as 0 rather than as absent.
    ''' </summary>
    Private selectionIDField As Integer
    Private selectionNameField As String
    Private descriptionField As String
    ''' <summary>
    ''' A raw Integer with no enumeration here, so any value round-trips unchanged, including
    ''' negatives.
    ''' </summary>
    Private selectionStatusField As Integer

    Public Property SelectionID() As Integer
        Get
            Return Me.selectionIDField
        End Get
        Set(value As Integer)
            Me.selectionIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the description, this string is omitted from the XML when it is Nothing.
    ''' </summary>
    Public Property SelectionName() As String
        Get
            Return Me.selectionNameField
        End Get
        Set(value As String)
            Me.selectionNameField = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(value As String)
            Me.descriptionField = value
        End Set
    End Property

    Public Property SelectionStatus() As Integer
        Get
            Return Me.selectionStatusField
        End Get
        Set(value As Integer)
            Me.selectionStatusField = value
        End Set
    End Property

End Class

#End Region

#Region "ENV"
''' <summary>
''' C->S ENV sponser
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class DBVersion
    ''' <summary>
    ''' The version ID is an Integer starting at 0, and the note is stored as given; nothing here
    ''' checks that IDs increase or that the note is filled.
    ''' </summary>
    Private dBVersionIDField As Integer
    Private dBVersionNoteField As String
    ''' <summary>
    ''' Unset, the date is DateTime.MinValue and still appears in the XML, as no Specified member
    ''' exists.
    ''' </summary>
    Private dBVersionDateTimeField As DateTime
    ''' <summary>
    ''' Nothing unless a caller assigns it.
    ''' </summary>
    Private errorMessageField As String

    Public Property DBVersionID() As Integer
        Get
            Return Me.dBVersionIDField
        End Get
        Set(value As Integer)
            Me.dBVersionIDField = value
        End Set
    End Property

    Public Property DBVersionNote() As String
        Get
            Return Me.dBVersionNoteField
        End Get
        Set(value As String)
            Me.dBVersionNoteField = value
        End Set
    End Property

    Public Property DBVersionDateTime() As DateTime
        Get
            Return Me.dBVersionDateTimeField
        End Get
        Set(value As DateTime)
            Me.dBVersionDateTimeField = value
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


End Class

''' <summary>
''' Wraps one DBVersion by reference, Nothing until assigned, so readers check it before reaching
''' DBVersionID.
''' </summary>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class DBVersionInformation
    Private sponserDBVersionField As DBVersion

    Public Property SponserDBVersion() As DBVersion
        Get
            Return Me.sponserDBVersionField
        End Get
        Set(value As DBVersion)
            ' Stores the caller's DBVersion itself, so later edits to that object show through
            ' this wrapper.
            Me.sponserDBVersionField = value
        End Set
    End Property
End Class
#End Region

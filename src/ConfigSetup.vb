#Region " ConfigSetup"
''' <summary>
''' ConfigSetup is Main object for Configuration setup
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConfigSetup
    ''' <summary>
    ''' Each private field backs the public property of the same name. XmlSerializer reads and
    ''' writes only the public properties, while the Serializable attribute lets runtime serializers
    ''' copy these private fields instead, so renaming a property changes the XML element name and
    ''' renaming a field changes the runtime-serialized form.
    ''' </summary>
    Private configDetailIDField As Integer
    Private configLevelIDField As Integer
    Private configNameField As String
    Private configGroupIDField As Integer
    Private groupNameField As String
    Private configKeyField As String
    Private configValueField As String
    Private configDescField As String
    Private configStatusField As Integer
    Private configLevelStatusField As Integer
    ''' <summary>
    ''' Never set, this holds DateTime.MinValue, midnight on 1 January of year 1. No Specified or
    ''' ShouldSerialize member exists for it, so XmlSerializer always writes it, and an unset date
    ''' goes out as that minimum value rather than being left out.
    ''' </summary>
    Private configDateTimeField As DateTime
    ''' <summary>
    ''' The class never fills this itself; it stays Nothing unless a caller assigns it.
    ''' XmlSerializer omits a Nothing string, whereas an empty string is written as an empty element
    ''' and reads back as an empty string.
    ''' </summary>
    Private errorMessageField As String

    ''' <summary>
    ''' Integer members start at 0, so an instance whose ID was never set looks the same as one
    ''' whose ID really is 0; callers that need to tell them apart must track that outside this
    ''' value.
    ''' </summary>
    Public Property ConfigDetailID() As Integer
        Get
            Return Me.configDetailIDField
        End Get
        Set(value As Integer)
            Me.configDetailIDField = value
        End Set
    End Property

    Public Property ConfigLevelID() As Integer
        Get
            Return Me.configLevelIDField
        End Get
        Set(value As Integer)
            Me.configLevelIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Strings are stored as passed, with no trimming, length limit or Nothing check, so leading
    ''' spaces or an empty name survive a round trip unchanged.
    ''' </summary>
    Public Property ConfigName() As String
        Get
            Return Me.configNameField
        End Get
        Set(value As String)
            Me.configNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Shares its name with ConfigGroupSetup.ConfigGroupID, but neither class reads the other, so
    ''' keeping the two values matched is up to whoever fills them.
    ''' </summary>
    Public Property ConfigGroupID() As Integer
        Get
            Return Me.configGroupIDField
        End Get
        Set(value As Integer)
            Me.configGroupIDField = value
        End Set
    End Property

    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set(value As String)
            Me.groupNameField = value
        End Set
    End Property

    ''' <summary>
    ''' No uniqueness is enforced: two instances may hold the same key, and nothing here looks one
    ''' up by key.
    ''' </summary>
    Public Property ConfigKey() As String
        Get
            Return Me.configKeyField
        End Get
        Set(value As String)
            Me.configKeyField = value
        End Set
    End Property

    ''' <summary>
    ''' The value is kept as text whatever it represents; a setting of 30 is stored as the string
    ''' "30" and must be converted by the reader.
    ''' </summary>
    Public Property ConfigValue() As String
        Get
            Return Me.configValueField
        End Get
        Set(value As String)
            Me.configValueField = value
        End Set
    End Property

    Public Property ConfigDesc() As String
        Get
            Return Me.configDescField
        End Get
        Set(value As String)
            Me.configDescField = value
        End Set
    End Property

    ''' <summary>
    ''' Any Integer, negative included, is accepted; the class defines no list of allowed status
    ''' codes and does not relate this to ConfigLevelStatus.
    ''' </summary>
    Public Property ConfigStatus() As Integer
        Get
            Return Me.configStatusField
        End Get
        Set(value As Integer)
            Me.configStatusField = value
        End Set
    End Property

    Public Property ConfigLevelStatus() As Integer
        Get
            Return Me.configLevelStatusField
        End Get
        Set(value As Integer)
            Me.configLevelStatusField = value
        End Set
    End Property

    Public Property ConfigDateTime() As DateTime
        Get
            Return Me.configDateTimeField
        End Get
        Set(value As DateTime)
            Me.configDateTimeField = value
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
''' C->S sponser
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConfigSetupInformation
    ''' <summary>
    ''' Holds one ConfigSetup by reference. The setter keeps the caller's object itself, not a copy,
    ''' so a later change made through either reference is seen by both.
    ''' </summary>
    Private sponserConfigSetupField As ConfigSetup

    ''' <summary>
    ''' Returns Nothing until assigned, so code that reads SponserConfigSetup.ConfigKey without
    ''' checking raises a NullReferenceException on a fresh wrapper; while Nothing, XmlSerializer
    ''' writes no element for it.
    ''' </summary>
    Public Property SponserConfigSetup() As ConfigSetup
        Get
            Return Me.sponserConfigSetupField
        End Get
        Set(value As ConfigSetup)
            Me.sponserConfigSetupField = value
        End Set
    End Property

End Class
#End Region
#Region " ConfigGroup Setup"
''' <summary>
''' ConfigSetup is Main object for Configuration setup
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConfigGroupSetup
    Private configGroupIDField As Integer
    Private configGroupLevelIDField As Integer
    ''' <summary>
    ''' This name sits beside the integer ConfigGroupLevelID but is set separately; changing one
    ''' leaves the other as it was, so the pair can disagree.
    ''' </summary>
    Private configGroupLevelIDNameField As String
    Private groupStatusField As Integer
    ''' <summary>
    ''' Defaults to DateTime.MinValue like the other unset dates, and is written to XML even when
    ''' never assigned.
    ''' </summary>
    Private configGroupDateTimeField As DateTime
    Private configGroupDescField As String
    Private errorMessageField As String

    Public Property ConfigGroupID() As Integer
        Get
            Return Me.configGroupIDField
        End Get
        Set(value As Integer)
            Me.configGroupIDField = value
        End Set
    End Property

    Public Property ConfigGroupLevelID() As Integer
        Get
            Return Me.configGroupLevelIDField
        End Get
        Set(value As Integer)
            Me.configGroupLevelIDField = value
        End Set
    End Property

    Public Property ConfigGroupLevelIDName() As String
        Get
            Return Me.configGroupLevelIDNameField
        End Get
        Set(value As String)
            Me.configGroupLevelIDNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Accepts any Integer; zero is both the default and a possible real status.
    ''' </summary>
    Public Property GroupStatus() As Integer
        Get
            Return Me.groupStatusField
        End Get
        Set(value As Integer)
            Me.groupStatusField = value
        End Set
    End Property

    Public Property ConfigGroupDateTime() As DateTime
        Get
            Return Me.configGroupDateTimeField
        End Get
        Set(value As DateTime)
            Me.configGroupDateTimeField = value
        End Set
    End Property

    Public Property ConfigGroupDesc() As String
        Get
            Return Me.configGroupDescField
        End Get
        Set(value As String)
            Me.configGroupDescField = value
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
''' C->S sponser
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConfigGroupInformation
    ''' <summary>
    ''' One ConfigGroupSetup per wrapper, shared by reference with whoever set it.
    ''' </summary>
    Private sponserConfigGroupField As ConfigGroupSetup

    Public Property SponserConfigGroup() As ConfigGroupSetup
        Get
            Return Me.sponserConfigGroupField
        End Get
        Set(value As ConfigGroupSetup)
            Me.sponserConfigGroupField = value
        End Set
    End Property

End Class

#End Region
#Region "ConfigActiveSetup"
''' <summary>
''' Configuration active setup from the database
''' </summary>
''' <remarks>
''' </remarks>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConfigActiveSetup
    Private configSetupIDField As Integer
    Private configSetupLevelIDField As Integer
    ''' <summary>
    ''' Carried next to ConfigSetupLevelID with no code linking them; a caller updating the ID must
    ''' update the name too if both are to match.
    ''' </summary>
    Private configSetupLevelIDNameField As String
    ''' <summary>
    ''' Same name as ConfigSetup.ConfigStatus, but a separate field on a separate type; setting one
    ''' has no effect on the other.
    ''' </summary>
    Private configStatusField As Integer
    Private configSetupDateTimeField As DateTime
    Private configSetupDescField As String
    ''' <summary>
    ''' Stays Nothing unless assigned, and is then left out of the XML output.
    ''' </summary>
    Private errorMessageField As String

    Public Property ConfigSetupID() As Integer
        Get
            Return Me.configSetupIDField
        End Get
        Set(value As Integer)
            Me.configSetupIDField = value
        End Set
    End Property

    Public Property ConfigSetupLevelID() As Integer
        Get
            Return Me.configSetupLevelIDField
        End Get
        Set(value As Integer)
            Me.configSetupLevelIDField = value
        End Set
    End Property

    Public Property ConfigSetupLevelIDName() As String
        Get
            Return Me.configSetupLevelIDNameField
        End Get
        Set(value As String)
            Me.configSetupLevelIDNameField = value
        End Set
    End Property

    Public Property ConfigStatus() As Integer
        Get
            Return Me.configStatusField
        End Get
        Set(value As Integer)
            Me.configStatusField = value
        End Set
    End Property

    Public Property ConfigSetupDateTime() As DateTime
        Get
            Return Me.configSetupDateTimeField
        End Get
        Set(value As DateTime)
            Me.configSetupDateTimeField = value
        End Set
    End Property

    Public Property ConfigSetupDesc() As String
        Get
            Return Me.configSetupDescField
        End Get
        Set(value As String)
            Me.configSetupDescField = value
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
''' Wraps one ConfigActiveSetup in the same single-property shape as ConfigSetupInformation and
''' ConfigGroupInformation; the property is Nothing until set.
''' </summary>
<System.SerializableAttribute()> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
Public Class ConfigActiveSetupInformation
    Private sponserConfigActiveSetupField As ConfigActiveSetup

    ''' <summary>
    ''' The getter hands back the stored reference, so edits to the returned ConfigActiveSetup
    ''' change the object held here.
    ''' </summary>
    Public Property SponserConfigActiveSetup() As ConfigActiveSetup
        Get
            Return Me.sponserConfigActiveSetupField
        End Get
        Set(value As ConfigActiveSetup)
            Me.sponserConfigActiveSetupField = value
        End Set
    End Property

End Class
#End Region

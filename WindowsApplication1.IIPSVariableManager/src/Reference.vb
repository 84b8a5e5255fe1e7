' Defines the data types and asynchronous-completion types for a SOAP web service client that
' manages variables and variable profiles. TIPSVariable, TIPSVarValue, TIPSVarIndex,
' TIPSVarProfile and TIPSValueAssociation are property bags that XmlSerializer maps to
' SOAP-encoded types in the urn:UIPSTypes namespace. A TIPSVariable owns a TIPSVarValue, which may
' hold further TIPSVarValue items, and a TIPSVarProfile owns a list of TIPSValueAssociation. Each
' CompletedEventArgs class wraps the object array returned by one asynchronous call, together with
' its error, cancel flag and user state, and each Result property checks for failure before
' converting a slot. The delegates give the handler signatures for the completion events, and
' operations that return nothing use plain AsyncCompletedEventArgs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Class TIPSVariable
    
    ''' <summary>
    ''' Backing field for VariableID. UShort limits it to 0 through 65535, and a newly built object
    ''' reports 0 until the setter or the deserializer assigns it.
    ''' </summary>
    Private variableIDField As UShort
    
    ''' <summary>
    ''' Holds the profile as a bare name string rather than a TIPSVarProfile reference. It is
    ''' Nothing until assigned, so code that displays or compares it must allow for a null
    ''' reference.
    ''' </summary>
    Private variableProfileField As String
    
    ''' <summary>
    ''' Stored separately from VariableProfile. Nothing in this class derives one from the other or
    ''' chooses which one applies.
    ''' </summary>
    Private variableCustomProfileField As String
    
    ''' <summary>
    ''' Has the same UShort range, 0 to 65535, as VariableID. Zero is also the value an instance
    ''' carries before anything is assigned, so an unset field cannot be told apart from an explicit
    ''' 0.
    ''' </summary>
    Private variableCustomActionField As UShort
    
    ''' <summary>
    ''' Date fields default to Date.MinValue. An object built locally, rather than read from the
    ''' service, shows that minimum until it is assigned.
    ''' </summary>
    Private variableUpdatedField As Date
    
    ''' <summary>
    ''' Kept apart from VariableUpdated. The class enforces no order between the two timestamps and
    ''' never sets either one itself.
    ''' </summary>
    Private variableChangedField As Date
    
    ''' <summary>
    ''' Reference to the nested value object, and Nothing on a new instance. Code that reads
    ''' VariableValue.ValueType must test for Nothing first or it will get a NullReferenceException.
    ''' </summary>
    Private variableValueField As TIPSVarValue
    
    ''' <summary>
    ''' Both Boolean flags default to False. They are stored exactly as given and have no effect on
    ''' any other field in this class.
    ''' </summary>
    Private variableIsBinaryField As Boolean
    
    Private variableIsLockedField As Boolean
    
    '''<remarks/>
    Public Property VariableID() As UShort
        Get
            ' Every getter and setter in these classes passes its field through unchanged.
            ' XmlSerializer, which works on public properties, and field-based serialization under
            ' the Serializable attribute therefore see the same data.
            Return Me.variableIDField
        End Get
        Set
            ' The setter performs no check, so any UShort, including 0, is accepted.
            Me.variableIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableProfile() As String
        Get
            Return Me.variableProfileField
        End Get
        Set
            Me.variableProfileField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableCustomProfile() As String
        Get
            Return Me.variableCustomProfileField
        End Get
        Set
            Me.variableCustomProfileField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableCustomAction() As UShort
        Get
            Return Me.variableCustomActionField
        End Get
        Set
            Me.variableCustomActionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableUpdated() As Date
        Get
            Return Me.variableUpdatedField
        End Get
        Set
            Me.variableUpdatedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableChanged() As Date
        Get
            Return Me.variableChangedField
        End Get
        Set
            Me.variableChangedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableValue() As TIPSVarValue
        Get
            ' Returns the stored reference, not a copy. Changes made through the returned
            ' TIPSVarValue are visible through this TIPSVariable as well.
            Return Me.variableValueField
        End Get
        Set
            ' Assigning Nothing only detaches the nested value. The previously referenced object
            ' is left as it was.
            Me.variableValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableIsBinary() As Boolean
        Get
            Return Me.variableIsBinaryField
        End Get
        Set
            Me.variableIsBinaryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VariableIsLocked() As Boolean
        Get
            Return Me.variableIsLockedField
        End Get
        Set
            Me.variableIsLockedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Class TIPSVarValue
    
    ''' <summary>
    ''' Key of type TIPSVarIndex, which can carry an integer form or a string form, as chosen by its
    ''' IndexType. It is a reference type and stays Nothing unless assigned.
    ''' </summary>
    Private valueIndexField As TIPSVarIndex
    
    ''' <summary>
    ''' The TIPSVarType members line up by name with the slots below, but nothing in this class ties
    ''' them together. A value whose ValueType is vtString can still carry a non-zero ValueInteger.
    ''' The default is vtBoolean, the first member, with underlying value 0.
    ''' </summary>
    Private valueTypeField As TIPSVarType
    
    Private valueBooleanField As Boolean
    
    ''' <summary>
    ''' A 32-bit signed slot covering -2147483648 to 2147483647, which is wider than the UShort used
    ''' for IDs.
    ''' </summary>
    Private valueIntegerField As Integer
    
    ''' <summary>
    ''' Defaults to 0.0, which looks the same as a real zero. Only ValueType, not the slot contents,
    ''' shows whether this slot was meant to be filled.
    ''' </summary>
    Private valueFloatField As Double
    
    ''' <summary>
    ''' Nothing until assigned. It is kept alongside the other slots rather than replacing them.
    ''' </summary>
    Private valueStringField As String
    
    ''' <summary>
    ''' Typed as Object so it can hold a value of any runtime type. When serializing, the serializer
    ''' has to recognize that runtime type, so an unfamiliar type here fails at serialization rather
    ''' than at assignment.
    ''' </summary>
    Private valueVariantField As Object
    
    ''' <summary>
    ''' Makes the type recursive. Each element is a TIPSVarValue with its own type, index and
    ''' possibly its own ValueArray; for example, a two-element array whose second element holds
    ''' another array gives three levels. Nothing and a zero-length array are separate states.
    ''' </summary>
    Private valueArrayField() As TIPSVarValue
    
    '''<remarks/>
    Public Property ValueIndex() As TIPSVarIndex
        Get
            Return Me.valueIndexField
        End Get
        Set
            Me.valueIndexField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueType() As TIPSVarType
        Get
            Return Me.valueTypeField
        End Get
        Set
            Me.valueTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueBoolean() As Boolean
        Get
            Return Me.valueBooleanField
        End Get
        Set
            Me.valueBooleanField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueInteger() As Integer
        Get
            Return Me.valueIntegerField
        End Get
        Set
            Me.valueIntegerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueFloat() As Double
        Get
            Return Me.valueFloatField
        End Get
        Set
            Me.valueFloatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueString() As String
        Get
            Return Me.valueStringField
        End Get
        Set
            Me.valueStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueVariant() As Object
        Get
            ' Returns the object as stored. A value type placed here was boxed on assignment, so
            ' reading it back as that type requires a conversion.
            Return Me.valueVariantField
        End Get
        Set
            Me.valueVariantField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueArray() As TIPSVarValue()
        Get
            ' Hands out the array reference itself. Writing an element through the result changes
            ' this object's contents.
            Return Me.valueArrayField
        End Get
        Set
            Me.valueArrayField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Class TIPSVarIndex
    
    ''' <summary>
    ''' Says which of IndexInt or IndexStr is in use. The default is itInt, the first member with
    ''' value 0, so an untouched index reads as integer key 0.
    ''' </summary>
    Private indexTypeField As TIPSVarIndexType
    
    ''' <summary>
    ''' Defaults to 0, which matches the default IndexType, so an unset index cannot be told apart
    ''' from an explicit integer 0.
    ''' </summary>
    Private indexIntField As Integer
    
    ''' <summary>
    ''' Nothing until assigned. Both key forms are stored, even though IndexType names only one of
    ''' them.
    ''' </summary>
    Private indexStrField As String
    
    '''<remarks/>
    Public Property IndexType() As TIPSVarIndexType
        Get
            Return Me.indexTypeField
        End Get
        Set
            Me.indexTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IndexInt() As Integer
        Get
            Return Me.indexIntField
        End Get
        Set
            Me.indexIntField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IndexStr() As String
        Get
            Return Me.indexStrField
        End Get
        Set
            Me.indexStrField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Class TIPSVarProfile
    
    ''' <summary>
    ''' TIPSVariable refers to a profile only by a string like this one, not by an object reference,
    ''' so the two are linked by name alone.
    ''' </summary>
    Private profileNameField As String
    
    ''' <summary>
    ''' Uses the same TIPSVarType as TIPSVarValue.ValueType and also defaults to vtBoolean (0) when
    ''' unset.
    ''' </summary>
    Private profileTypeField As TIPSVarType
    
    Private iconField As String
    
    ''' <summary>
    ''' Prefix and Suffix are independent strings. This class never combines them with any value.
    ''' </summary>
    Private prefixField As String
    
    Private suffixField As String
    
    ''' <summary>
    ''' MinValue, MaxValue and StepSize are stored without any cross-check. A MinValue of 10 with a
    ''' MaxValue of 5, or a StepSize of 0, is kept as is.
    ''' </summary>
    Private minValueField As Double
    
    Private maxValueField As Double
    
    Private stepSizeField As Double
    
    ''' <summary>
    ''' A plain Integer with no range check, so negative numbers are stored as given.
    ''' </summary>
    Private digitsField As Integer
    
    ''' <summary>
    ''' Nothing on a new instance. The entries are neither sorted nor de-duplicated here, so two
    ''' associations with the same Value can exist side by side.
    ''' </summary>
    Private associationsField() As TIPSValueAssociation
    
    ''' <summary>
    ''' Defaults to False. When it is True, the setters on this class still accept changes to every
    ''' other property.
    ''' </summary>
    Private isReadOnlyField As Boolean
    
    '''<remarks/>
    Public Property ProfileName() As String
        Get
            Return Me.profileNameField
        End Get
        Set
            Me.profileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProfileType() As TIPSVarType
        Get
            Return Me.profileTypeField
        End Get
        Set
            Me.profileTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Icon() As String
        Get
            Return Me.iconField
        End Get
        Set
            Me.iconField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Prefix() As String
        Get
            Return Me.prefixField
        End Get
        Set
            Me.prefixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Suffix() As String
        Get
            Return Me.suffixField
        End Get
        Set
            Me.suffixField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinValue() As Double
        Get
            Return Me.minValueField
        End Get
        Set
            Me.minValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxValue() As Double
        Get
            Return Me.maxValueField
        End Get
        Set
            Me.maxValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StepSize() As Double
        Get
            Return Me.stepSizeField
        End Get
        Set
            Me.stepSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Digits() As Integer
        Get
            Return Me.digitsField
        End Get
        Set
            Me.digitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Associations() As TIPSValueAssociation()
        Get
            ' No defensive copy is made. Replacing an element of the returned array changes this
            ' profile's list directly.
            Return Me.associationsField
        End Get
        Set
            Me.associationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IsReadOnly() As Boolean
        Get
            Return Me.isReadOnlyField
        End Get
        Set
            Me.isReadOnlyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Class TIPSValueAssociation
    
    ''' <summary>
    ''' Double key of the association. This class never compares it, so any exact matching against a
    ''' floating-point number such as 0.1 is left to the caller.
    ''' </summary>
    Private valueField As Double
    
    Private nameField As String
    
    Private iconField As String
    
    ''' <summary>
    ''' Kept as a single 32-bit Integer. This class neither splits it into parts nor validates it.
    ''' </summary>
    Private colorField As Integer
    
    '''<remarks/>
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, the lowercase value refers to the setter's argument, not the
            ' Value property. The parameter shadows the member, so the field receives the incoming
            ' number.
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Icon() As String
        Get
            Return Me.iconField
        End Get
        Set
            Me.iconField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Color() As Integer
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Enum TIPSVarType
    
    '''<remarks/>
    vtBoolean
    
    '''<remarks/>
    vtInteger
    
    '''<remarks/>
    vtFloat
    
    '''<remarks/>
    vtString
    
    '''<remarks/>
    vtVariant
    
    '''<remarks/>
    vtArray
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:UIPSTypes"),  _
 System.Serializable()>  _
Public Enum TIPSVarIndexType
    
    '''<remarks/>
    itInt
    
    '''<remarks/>
    itStr
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateVariableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The service call's returned values, in order. Slot 0 holds the primary return value that
    ''' Result reads.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to this assembly. The exception, cancel flag and user state are
    ''' passed up to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept exactly as passed in; no copy is taken here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            ' Throws before any conversion when the call failed or was cancelled.
            ' AsyncCompletedEventArgs raises InvalidOperationException on cancellation and wraps
            ' Error in a TargetInvocationException, so handlers should check Error and Cancelled
            ' before reading Result.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, CType converts the Object at run time. A boxed UShort 42
            ' returns 42, a boxed Integer 70000 exceeds 65535 and throws an OverflowException, and
            ' Nothing becomes 0.
            Return CType(Me.results(0),UShort)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateVariableExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same layout as the CreateVariable arguments. The base class keeps the error and state, and
    ''' this class keeps only the result array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            ' Reading Result on a failed or cancelled call throws here, so a handler that ignores
            ' Error cannot silently receive a zero ID.
            Me.RaiseExceptionIfNecessary
            ' Only slot 0 is read. Any further entries in the array are ignored by this class.
            Return CType(Me.results(0),UShort)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReadVariableBooleanCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the exception, cancel flag and user state through the base constructor before the
    ''' result array is kept.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Runs the base class failure check, so a cancelled read never reaches the cast below.
            Me.RaiseExceptionIfNecessary
            ' A boxed True returns True, while Nothing converts to False, so a missing result
            ' looks the same as a genuine False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReadVariableIntegerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws when Error is set or the call was cancelled, before slot 0 is touched.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0. A boxed Double would be rounded to even, so 2.5 gives 2 and
            ' 3.5 gives 4.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReadVariableFloatCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            ' Raises the stored failure, if any, so Result only returns for a completed call.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer 3 widens to 3.0, and Nothing becomes 0.0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReadVariableStringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Raises the stored error or cancellation before reading the array.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing instead of becoming a string, so callers must handle a null
            ' reference.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReadVariableStringExCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' This result array needs at least two entries, because both properties below read from it by
    ''' fixed index.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Returns slot 0 as stored, without decoding it, whatever Base64Encoded says.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Base64Encoded() As Boolean
        Get
            ' Repeats the failure check, so either property may be read first and each one throws
            ' on its own for a failed call.
            Me.RaiseExceptionIfNecessary
            ' Slot 1 carries the Boolean. If the array had only one entry, this access would throw
            ' an IndexOutOfRangeException.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            ' Raises the stored failure, so a cancelled lookup does not report ID 0.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to UShort. An ID that does not fit in 0 to 65535 causes an
            ' OverflowException instead of wrapping.
            Return CType(Me.results(0),UShort)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VariableExistsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Raises the error or cancellation before the cast, so a failed existence check is not
            ' read as False.
            Me.RaiseExceptionIfNecessary
            ' A Nothing result converts to False, the same as a negative answer.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TIPSVariable
        Get
            ' Raises any stored failure before the reference cast.
            Me.RaiseExceptionIfNecessary
            ' A reference conversion, so the same TIPSVariable object is returned. A different
            ' type in slot 0 throws an InvalidCastException.
            Return CType(Me.results(0),TIPSVariable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariablesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TIPSVariable()
        Get
            ' Raises any stored error or cancellation first.
            Me.RaiseExceptionIfNecessary
            ' The array passes through unchanged, and Nothing stays Nothing, so callers should
            ' test for Nothing before looping.
            Return CType(Me.results(0),TIPSVariable())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UShort()
        Get
            ' Raises any stored failure before the array is returned.
            Me.RaiseExceptionIfNecessary
            ' Each element is a UShort, so this list can only contain IDs from 0 to 65535.
            Return CType(Me.results(0),UShort())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableIDByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UShort
        Get
            ' Raises the error or cancellation, so a failed name lookup is not returned as ID 0.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 converts to 0, which matches the default of every UShort ID field
            ' in this file.
            Return CType(Me.results(0),UShort)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VariableProfileExistsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Raises any failure before the Boolean conversion.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, which cannot be told apart from a profile that does not
            ' exist.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TIPSVarProfile
        Get
            ' Raises any stored failure first.
            Me.RaiseExceptionIfNecessary
            ' Returns the deserialized profile itself. Its Associations array may still be
            ' Nothing.
            Return CType(Me.results(0),TIPSVarProfile)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableProfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TIPSVarProfile()
        Get
            ' Raises any error or cancellation before returning the array.
            Me.RaiseExceptionIfNecessary
            ' A reference cast on the whole array. Nothing passes through unchanged.
            Return CType(Me.results(0),TIPSVarProfile())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableProfileListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Raises any stored failure before reading the profile names.
            Me.RaiseExceptionIfNecessary
            ' Returns the names as a String array, the same form in which
            ' TIPSVariable.VariableProfile refers to a profile.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableProfileListByTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Raises any stored error or cancellation first.
            Me.RaiseExceptionIfNecessary
            ' The array is returned as stored, with no sorting or filtering applied in this class.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub CheckVariableCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub CheckVariableProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub CreateVariableCompletedEventHandler(ByVal sender As Object, ByVal e As CreateVariableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub CreateVariableExCompletedEventHandler(ByVal sender As Object, ByVal e As CreateVariableExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub CreateVariableProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub DeleteVariableCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub DeleteVariableProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableIDByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableIDByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableListCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableProfileCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableProfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableProfileListByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableProfileListByTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableProfileListCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableProfileListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariableProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableProfilesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub GetVariablesCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariablesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub ReadVariableBooleanCompletedEventHandler(ByVal sender As Object, ByVal e As ReadVariableBooleanCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub ReadVariableFloatCompletedEventHandler(ByVal sender As Object, ByVal e As ReadVariableFloatCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub ReadVariableIntegerCompletedEventHandler(ByVal sender As Object, ByVal e As ReadVariableIntegerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub ReadVariableStringCompletedEventHandler(ByVal sender As Object, ByVal e As ReadVariableStringCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub ReadVariableStringExCompletedEventHandler(ByVal sender As Object, ByVal e As ReadVariableStringExCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableCustomActionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableCustomProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableProfileAssociationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableProfileAssociationsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableProfileDigitsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableProfileIconCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableProfileTextCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SetVariableProfileValuesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub VariableExistsCompletedEventHandler(ByVal sender As Object, ByVal e As VariableExistsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub VariableProfileExistsCompletedEventHandler(ByVal sender As Object, ByVal e As VariableProfileExistsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub WriteVariableBooleanCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub WriteVariableFloatCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub WriteVariableIntegerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub WriteVariableStringCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub WriteVariableStringExCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

' Defines the SOAP data shapes and the asynchronous-result plumbing for a service that manages
' variables and their display profiles. A TIPSVariable holds one TIPSVarValue. A TIPSVarValue
' carries a TIPSVarIndex and can nest further TIPSVarValue items in ValueArray, and a
' TIPSVarProfile holds an array of TIPSValueAssociation; each of these classes is mapped to the
' urn:UIPSTypes namespace for SOAP-encoded serialization. Each CompletedEventArgs class receives
' the raw object array of a finished call through a Friend constructor, and every read-only
' property on it first rethrows any stored error or cancellation, then converts one fixed slot of
' that array. Delegates whose event has nothing to read take the plain AsyncCompletedEventArgs,
' and every other delegate takes the subclass with the same operation name. The two enums take the
' implicit values 0 to 1 (itInt, itStr) and 0 to 5 (vtBoolean to vtArray) in declaration order, so
' inserting or reordering members shifts those numbers.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IIPSVariableManager
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TIPSVariable
        Inherits Object
        
        ''' <summary>
        ''' Held as UShort, so an ID ranges from 0 to 65535; a new instance reports 0, and this
        ''' field alone cannot tell that apart from a real ID of 0.
        ''' </summary>
        Private variableIDField As UShort
        
        ''' <summary>
        ''' Plain profile name string, Nothing until set; this class does not check it against any
        ''' TIPSVarProfile.ProfileName.
        ''' </summary>
        Private variableProfileField As String
        
        ''' <summary>
        ''' Kept beside variableProfileField as a separate string; nothing in this class decides
        ''' which of the two applies when both are set.
        ''' </summary>
        Private variableCustomProfileField As String
        
        ''' <summary>
        ''' A UShort like the ID field, so it starts at 0 and cannot hold a negative number.
        ''' </summary>
        Private variableCustomActionField As UShort
        
        ''' <summary>
        ''' A Date starts at Date.MinValue (midnight, 1 January 0001) when nothing assigns it, so
        ''' code comparing these times sees that value for an unset field.
        ''' </summary>
        Private variableUpdatedField As Date
        
        ''' <summary>
        ''' Independent of variableUpdatedField; no ordering between the two times is enforced here.
        ''' </summary>
        Private variableChangedField As Date
        
        ''' <summary>
        ''' Reference to the nested value object and Nothing until assigned, so reading
        ''' VariableValue.ValueType on a fresh TIPSVariable throws NullReferenceException.
        ''' </summary>
        Private variableValueField As TIPSVarValue
        
        ''' <summary>
        ''' Defaults to False; no setter in this class links it to the value's type.
        ''' </summary>
        Private variableIsBinaryField As Boolean
        
        ''' <summary>
        ''' Defaults to False and is stored as given; nothing in this class reads it to block other
        ''' setters.
        ''' </summary>
        Private variableIsLockedField As Boolean
        
        '''<remarks/>
        Public Property VariableID() As UShort
            Get
                ' The XML serializer reads and writes these public properties rather than the
                ' private fields, and each property name becomes the element name, so renaming a
                ' property changes the message shape exchanged with the service.
                Return Me.variableIDField
            End Get
            Set
                ' Setters store the value with no validation, so any UShort, including 0, goes out
                ' on the next serialization unchanged.
                Me.variableIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableProfile() As String
            Get
                ' Returns the stored reference, Nothing on a new instance.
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
                ' Accepts Nothing as well as any string; no trimming or lookup happens here.
                Me.variableCustomProfileField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableCustomAction() As UShort
            Get
                Return Me.variableCustomActionField
            End Get
            Set
                ' Stored as given; the UShort type alone limits the range to 0 to 65535.
                Me.variableCustomActionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableUpdated() As Date
            Get
                Return Me.variableUpdatedField
            End Get
            Set
                ' Stores the Date exactly as passed, including its Kind; no conversion to local or
                ' universal time happens in this class.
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
                ' Returns the same TIPSVarValue instance every time, so changes made through the
                ' returned object change this variable too.
                Return Me.variableValueField
            End Get
            Set
                ' Keeps the caller's object by reference; a later edit to that object shows
                ' through this property.
                Me.variableValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableIsBinary() As Boolean
            Get
                Return Me.variableIsBinaryField
            End Get
            Set
                ' Stored without cross-checking VariableValue.ValueType.
                Me.variableIsBinaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VariableIsLocked() As Boolean
            Get
                Return Me.variableIsLockedField
            End Get
            Set
                ' Stored as given; no getter or setter here consults this flag.
                Me.variableIsLockedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TIPSVarValue
        Inherits Object
        
        ''' <summary>
        ''' Index of this value inside a parent ValueArray; a fresh instance holds Nothing here, not
        ''' an index object with default members.
        ''' </summary>
        Private valueIndexField As TIPSVarIndex
        
        ''' <summary>
        ''' Defaults to vtBoolean, the enum member with value 0, so an unset ValueType looks the
        ''' same as an explicit Boolean type.
        ''' </summary>
        Private valueTypeField As TIPSVarType
        
        ''' <summary>
        ''' All value slots below coexist: setting one never clears the others. For example, with
        ''' ValueType vtFloat and ValueFloat 2.5, ValueInteger still holds 0 or whatever was set
        ''' earlier, and a reader has to choose the slot itself.
        ''' </summary>
        Private valueBooleanField As Boolean
        
        ''' <summary>
        ''' 32-bit signed, so the range is -2147483648 to 2147483647; it starts at 0.
        ''' </summary>
        Private valueIntegerField As Integer
        
        ''' <summary>
        ''' Double slot, 0.0 by default, kept independent of ValueInteger with no rounding between
        ''' them.
        ''' </summary>
        Private valueFloatField As Double
        
        ''' <summary>
        ''' Nothing by default; the string is stored as passed.
        ''' </summary>
        Private valueStringField As String
        
        ''' <summary>
        ''' Typed as Object, so any value fits; with Option Strict Off, callers can assign to it and
        ''' read from it without explicit casts, and conversion happens at run time.
        ''' </summary>
        Private valueVariantField As Object
        
        ''' <summary>
        ''' Makes the type recursive, because each element is itself a TIPSVarValue with its own
        ''' ValueIndex, ValueType and possibly its own ValueArray; a two-element array whose second
        ''' element holds another array forms a tree two levels deep. Nothing here means no array at
        ''' all, which is different from an array of length 0.
        ''' </summary>
        Private valueArrayField() As TIPSVarValue
        
        '''<remarks/>
        Public Property ValueIndex() As TIPSVarIndex
            Get
                ' Returns the stored index object, so its members can be changed through the
                ' result.
                Return Me.valueIndexField
            End Get
            Set
                Me.valueIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueType() As TIPSVarType
            Get
                ' Returns the raw enum; a value outside the declared members can still be held,
                ' because VB enums are not range-checked on assignment.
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
                ' Any Integer is accepted; no range is tied to a profile's MinValue or MaxValue in
                ' this class.
                Me.valueIntegerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueFloat() As Double
            Get
                Return Me.valueFloatField
            End Get
            Set
                ' Stores the Double as given, including NaN or infinity; no check is made here.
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
                Return Me.valueVariantField
            End Get
            Set
                ' Stores the object reference with no copy or conversion.
                Me.valueVariantField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValueArray() As TIPSVarValue()
            Get
                ' Returns the stored array itself, so element changes through the returned
                ' reference alter this object too.
                Return Me.valueArrayField
            End Get
            Set
                ' Keeps the caller's array by reference without copying; later edits to that array
                ' show through ValueArray.
                Me.valueArrayField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TIPSVarIndex
        Inherits Object
        
        ''' <summary>
        ''' Defaults to itInt, value 0.
        ''' </summary>
        Private indexTypeField As TIPSVarIndexType
        
        ''' <summary>
        ''' Both key fields exist side by side: setting IndexStr leaves IndexInt at its earlier
        ''' value (0 by default) and the reverse, and nothing in this class keeps IndexType in step
        ''' with which key was set.
        ''' </summary>
        Private indexIntField As Integer
        
        ''' <summary>
        ''' Nothing by default, so an index that only set IndexInt still carries a Nothing string.
        ''' </summary>
        Private indexStrField As String
        
        '''<remarks/>
        Public Property IndexType() As TIPSVarIndexType
            Get
                Return Me.indexTypeField
            End Get
            Set
                ' Stores the enum value as given, with no change to IndexInt or IndexStr.
                Me.indexTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IndexInt() As Integer
            Get
                Return Me.indexIntField
            End Get
            Set
                ' Any Integer, negative ones included, is accepted.
                Me.indexIntField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IndexStr() As String
            Get
                Return Me.indexStrField
            End Get
            Set
                ' Stored as passed; no case folding or trimming is done.
                Me.indexStrField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes")>  _
    Partial Public Class TIPSVarProfile
        Inherits Object
        
        ''' <summary>
        ''' Nothing until set; the name is not checked for duplicates here.
        ''' </summary>
        Private profileNameField As String
        
        ''' <summary>
        ''' Defaults to vtBoolean (0), like TIPSVarValue.ValueType.
        ''' </summary>
        Private profileTypeField As TIPSVarType
        
        ''' <summary>
        ''' Icon name kept as a plain string; this class never resolves it to an image.
        ''' </summary>
        Private iconField As String
        
        ''' <summary>
        ''' Prefix and suffix strings are stored only; no formatting code in this class combines
        ''' them with a value.
        ''' </summary>
        Private prefixField As String
        
        Private suffixField As String
        
        ''' <summary>
        ''' MinValue and MaxValue are independent Doubles that both start at 0.0, and nothing here
        ''' checks that MinValue is at most MaxValue; a profile set to Min 10 and Max 5 is stored as
        ''' is.
        ''' </summary>
        Private minValueField As Double
        
        Private maxValueField As Double
        
        ''' <summary>
        ''' Not checked against the range either; a new instance holds 0.0, and negative steps are
        ''' accepted.
        ''' </summary>
        Private stepSizeField As Double
        
        ''' <summary>
        ''' Integer count that starts at 0; a negative number is stored without complaint.
        ''' </summary>
        Private digitsField As Integer
        
        ''' <summary>
        ''' Nothing by default. Each element pairs a Double Value with a name, an icon and a color,
        ''' and the array order is kept as the serializer reads it.
        ''' </summary>
        Private associationsField() As TIPSValueAssociation
        
        ''' <summary>
        ''' False by default; setters in this class ignore this flag, so it does not make the object
        ''' itself read-only.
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
                ' Returns the raw enum value with no range check.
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
                ' Stored without comparing it to MaxValue.
                Me.minValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaxValue() As Double
            Get
                Return Me.maxValueField
            End Get
            Set
                ' Stored without comparing it to MinValue.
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
                ' Stored as given; it is never applied to any number in this class.
                Me.digitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Associations() As TIPSValueAssociation()
            Get
                ' Returns the stored array reference, so changes to its elements alter this
                ' profile.
                Return Me.associationsField
            End Get
            Set
                ' Keeps the caller's array without copying; Nothing and zero-length arrays are
                ' both accepted.
                Me.associationsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsReadOnly() As Boolean
            Get
                Return Me.isReadOnlyField
            End Get
            Set
                ' Plain setter; it changes only this flag.
                Me.isReadOnlyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TIPSValueAssociation
        Inherits Object
        
        ''' <summary>
        ''' Double value, 0.0 by default; this class does no matching of values against it.
        ''' </summary>
        Private valueField As Double
        
        ''' <summary>
        ''' Nothing until set.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Icon string stored as given, like TIPSVarProfile.Icon.
        ''' </summary>
        Private iconField As String
        
        ''' <summary>
        ''' Kept as a plain Integer; no conversion to a color type happens in this class.
        ''' </summary>
        Private colorField As Integer
        
        '''<remarks/>
        Public Property Value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                ' Any Double, including NaN, is stored unchanged.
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
                ' Stores the Integer as is; negative numbers are accepted.
                Me.colorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateVariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw array of the finished call's return values as passed to the constructor; it is not
        ''' copied, so the code that built it and these properties share one array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build these arguments; the base class
        ''' keeps exception, cancelled and userState for its Error, Cancelled and UserState members.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first and records the error and cancel state that
            ' RaiseExceptionIfNecessary later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                ' Called before any slot is read. A call that failed throws a
                ' TargetInvocationException wrapping the stored error, and a cancelled call throws
                ' InvalidOperationException, instead of returning a meaningless value.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the first return value. With Option Strict Off, CType on an Object
                ' converts at run time, so a boxed Integer 42 becomes 42, a boxed 70000 raises
                ' OverflowException and Nothing becomes 0. The array needs at least one element,
                ' or indexing throws IndexOutOfRangeException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateVariableExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same shape as the other argument classes: the results array is stored, and the state
        ''' goes to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same slot and conversion as CreateVariableCompletedEventArgs.Result; a string
                ' element such as "12" would also convert, by parsing, to 12.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVariableBooleanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference only; nothing is converted until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Each read repeats this check, so reading Result twice on a failed call throws
                ' twice.
                Me.RaiseExceptionIfNecessary
                ' Runtime conversion from Object to Boolean: Nothing yields False, a boxed Boolean
                ' passes through, and a number gives True when it is nonzero, so False also covers
                ' an empty slot.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVariableIntegerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference only; conversion waits until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing yields 0, and a boxed Double is rounded to the nearest even integer on
                ' ties, so 2.5 gives 2 and 3.5 gives 4; a boxed Long outside the Integer range
                ' raises OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVariableFloatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing yields 0.0, and a boxed Integer 3 widens to 3.0 with no loss.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVariableStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 stays Nothing rather than becoming a string, and a boxed
                ' number becomes its text, so 7 becomes "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReadVariableStringExCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' This class reads two slots from the one array, so the array must have at least two
        ''' elements before Base64Encoded can be read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Checked again here on its own; Result and Base64Encoded each raise the stored
                ' error separately.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is returned as received whatever Base64Encoded says; this class applies
                ' no decoding.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Base64Encoded() As Boolean
            Get
                ' Repeated here so that reading only Base64Encoded still throws for a failed or
                ' cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the second return value; the Boolean conversion rules of
                ' ReadVariableBooleanCompletedEventArgs apply, so Nothing yields False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same conversion as the other UShort results: Nothing gives 0, and values above
                ' 65535 raise OverflowException.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VariableExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 yields False, the same as an explicit False answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TIPSVariable
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to a class type is a reference conversion: every read returns the same
                ' TIPSVariable instance, Nothing stays Nothing, and an element of another type
                ' raises InvalidCastException.
                Return CType(Me.results(0),TIPSVariable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariablesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TIPSVariable()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same array instance on every read, so changes a handler makes to it
                ' are seen by any other handler reading Result; Nothing stays Nothing.
                Return CType(Me.results(0),TIPSVariable())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort()
            Get
                Me.RaiseExceptionIfNecessary
                ' The slot must already hold a UShort array; an Integer array is not converted
                ' element by element and raises InvalidCastException.
                Return CType(Me.results(0),UShort())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableIDByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UShort
            Get
                Me.RaiseExceptionIfNecessary
                ' Same rules as the other UShort results: Nothing gives 0, so an empty slot and an
                ' ID of 0 look the same to the caller.
                Return CType(Me.results(0),UShort)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VariableProfileExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' As with VariableExists, Nothing converts to False, so an empty slot reads as a
                ' negative answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TIPSVarProfile
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference conversion, so the same TIPSVarProfile object comes back on each read,
                ' and its Associations array is shared with whoever else holds it.
                Return CType(Me.results(0),TIPSVarProfile)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableProfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TIPSVarProfile()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the shared array; Nothing stays Nothing, so loops over it need a Nothing
                ' check first.
                Return CType(Me.results(0),TIPSVarProfile())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableProfileListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' A String array is returned by reference; Nothing stays Nothing, so a For Each
                ' over it needs a Nothing check first.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetVariableProfileListByTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same storage rule: the array is kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same reference and Nothing behaviour as
                ' GetVariableProfileListCompletedEventArgs.Result; the array's contents are not
                ' filtered or sorted here.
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes")>  _
    Public Enum TIPSVarIndexType
        
        '''<remarks/>
        itInt
        
        '''<remarks/>
        itStr
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:UIPSTypes")>  _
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
    
End Namespace

Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace IIPSVariableManager
    
    ''' <summary>
    ''' This is the client proxy for the variable-manager SOAP service. Every operation comes in
    ''' three forms: a blocking call that returns or throws, an Async overload without user state,
    ''' and an Async overload with user state. Both Async overloads report through the matching
    ''' Completed event. The SoapInclude entry lets the encoded serializer write
    ''' TIPSValueAssociation items, which travel inside the array passed to
    ''' SetVariableProfileAssociations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="IIPSVariableManagerbinding", [Namespace]:="http://localhost/"),  _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(TIPSValueAssociation))>  _
    Public Class IIPSVariableManagerservice
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one completion delegate. The operation's Async overload creates it on
        ''' first use and reuses it for every later call. Nothing means that Async form has not been
        ''' called yet.
        ''' </summary>
        Private CreateVariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the completion delegate for CreateVariableExAsync. Once created, it points at
        ''' OnCreateVariableExOperationCompleted and is handed to InvokeAsync for every later
        ''' CreateVariableEx request, including several that are pending at once.
        ''' </summary>
        Private CreateVariableExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteVariableAsync binds this to OnDeleteVariableOperationCompleted. That handler
        ''' reports through DeleteVariableCompleted with plain AsyncCompletedEventArgs, because the
        ''' operation returns no value.
        ''' </summary>
        Private DeleteVariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This stays Nothing until ReadVariableBooleanAsync first runs. The blocking
        ''' ReadVariableBoolean never reads or writes it.
        ''' </summary>
        Private ReadVariableBooleanOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One delegate serves all pending WriteVariableBoolean requests on this instance. The user
        ''' state, not the delegate, tells their completions apart.
        ''' </summary>
        Private WriteVariableBooleanOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' After the first ReadVariableIntegerAsync call, this points at
        ''' OnReadVariableIntegerOperationCompleted, which wraps the reply in
        ''' ReadVariableIntegerCompletedEventArgs.
        ''' </summary>
        Private ReadVariableIntegerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the completion delegate for WriteVariableIntegerAsync. Its handler raises
        ''' WriteVariableIntegerCompleted with no result, only the error, the cancel flag and the
        ''' user state.
        ''' </summary>
        Private WriteVariableIntegerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReadVariableFloatAsync creates this on first use. Its handler passes the Double reply on
        ''' through ReadVariableFloatCompletedEventArgs.
        ''' </summary>
        Private ReadVariableFloatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This routes WriteVariableFloat completions to OnWriteVariableFloatOperationCompleted.
        ''' Like the other write operations, it carries no result.
        ''' </summary>
        Private WriteVariableFloatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The first ReadVariableStringAsync call sets this. All completions of that operation on
        ''' this instance then go through the same delegate.
        ''' </summary>
        Private ReadVariableStringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This holds the WriteVariableStringAsync callback, whose handler raises
        ''' WriteVariableStringCompleted with AsyncCompletedEventArgs.
        ''' </summary>
        Private WriteVariableStringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for ReadVariableStringExAsync. Its handler receives both the string
        ''' and the returned Base64Encoded flag in the results array.
        ''' </summary>
        Private ReadVariableStringExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for WriteVariableStringExAsync, which sends three values and gets
        ''' no result back.
        ''' </summary>
        Private WriteVariableStringExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableIDAsync. Its handler reports the UShort ID that the
        ''' server found for a name.
        ''' </summary>
        Private GetVariableIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for VariableExistsAsync. The Boolean answer reaches subscribers
        ''' through VariableExistsCompletedEventArgs.
        ''' </summary>
        Private VariableExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for CheckVariableAsync. That operation has no result, so
        ''' subscribers learn only whether it failed or was cancelled.
        ''' </summary>
        Private CheckVariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableAsync, whose reply is a single TIPSVariable.
        ''' </summary>
        Private GetVariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariablesAsync, whose reply is a TIPSVariable array.
        ''' </summary>
        Private GetVariablesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableListAsync, the request with no parameters that
        ''' returns the UShort ID array.
        ''' </summary>
        Private GetVariableListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableIDByNameAsync, which asks for an ID by name and
        ''' parent ID.
        ''' </summary>
        Private GetVariableIDByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetVariableIDByName's neighbour SetVariableCustomProfileAsync sets this on first use.
        ''' Its handler reports success or failure only.
        ''' </summary>
        Private SetVariableCustomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableCustomActionAsync, which links a variable ID to a
        ''' script ID and returns nothing.
        ''' </summary>
        Private SetVariableCustomActionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for CreateVariableProfileAsync. Its handler raises
        ''' CreateVariableProfileCompleted without a result.
        ''' </summary>
        Private CreateVariableProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for DeleteVariableProfileAsync, which identifies the profile by
        ''' name.
        ''' </summary>
        Private DeleteVariableProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableProfileTextAsync, the three-string prefix and suffix
        ''' update.
        ''' </summary>
        Private SetVariableProfileTextOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableProfileValuesAsync, which sends a name and three
        ''' Double values.
        ''' </summary>
        Private SetVariableProfileValuesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableProfileDigitsAsync, which sends a name and an
        ''' Integer.
        ''' </summary>
        Private SetVariableProfileDigitsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableProfileAssociationAsync, the five-parameter
        ''' single-association call.
        ''' </summary>
        Private SetVariableProfileAssociationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableProfileAssociationsAsync, which sends a whole
        ''' TIPSValueAssociation array in one request.
        ''' </summary>
        Private SetVariableProfileAssociationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for SetVariableProfileIconAsync, which sends a profile name and an
        ''' icon string.
        ''' </summary>
        Private SetVariableProfileIconOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for VariableProfileExistsAsync. Its handler passes the Boolean
        ''' reply through VariableProfileExistsCompletedEventArgs.
        ''' </summary>
        Private VariableProfileExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for CheckVariableProfileAsync, which has no result to report.
        ''' </summary>
        Private CheckVariableProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableProfileAsync, whose reply is one TIPSVarProfile.
        ''' </summary>
        Private GetVariableProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableProfilesAsync, whose reply is a TIPSVarProfile
        ''' array.
        ''' </summary>
        Private GetVariableProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableProfileListAsync, which sends no parameters and gets
        ''' back profile names.
        ''' </summary>
        Private GetVariableProfileListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the callback for GetVariableProfileListByTypeAsync, which filters profile names
        ''' by a TIPSVarType value.
        ''' </summary>
        Private GetVariableProfileListByTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is True once the caller has set UseDefaultCredentials, or when the constructor
        ''' found a non-local URL. While it is False, the Url setter may turn default credentials
        ''' off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so every base property, Url and
            ' UseDefaultCredentials included, still holds its default when the shadowing Url
            ' setter runs on the next line. At that moment useDefaultCredentialsSetExplicitly is
            ' still False, so the setter's test turns on whether the base's initial URL counts as
            ' local.
            MyBase.New
            ' The endpoint comes from the application setting. This is the first URL assignment,
            ' and it runs through the shadowing Url setter below.
            Me.Url = My.MySettings.Default.MCEStatusSoap_telverix_IIPSVariableManagerservice
            ' A localhost endpoint on a port of 1024 or more gets the default credentials of the
            ' current security context. Any other endpoint keeps the base class default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Example: a setting whose host is localhost and whose port is 8080 reaches this
                ' branch. The same host on port 80, or any other host name, takes the Else branch
                ' and leaves UseDefaultCredentials at whatever the base class starts with.
                Me.UseDefaultCredentials = true
                ' Keep this reset after the UseDefaultCredentials assignment above. Writing
                ' through the shadowing property sets the flag to True, and this line sets it back
                ' to False. That marks the credentials as chosen automatically, so a later switch
                ' to a non-local URL can turn them off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With the flag set, later Url changes never touch UseDefaultCredentials for an
                ' instance that started on a non-local endpoint.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property uses Shadows, not Overrides. Code that holds this object as
        ''' SoapHttpClientProtocol, or another base type, reaches the base Url directly and skips
        ''' the credential handling here.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' No copy of the URL is kept in this class. Reading through the base means Url and
                ' MyBase.Url never disagree, whichever reference type the caller uses.
                Return MyBase.Url
            End Get
            Set
                ' Worked trace: the constructor starts on localhost port 8080, so the flag is
                ' False and default credentials are True. Setting Url to another host passes all
                ' three tests, and default credentials become False. Setting Url back to localhost
                ' port 8080 then fails the first test, because the current URL is no longer local,
                ' so nothing turns the credentials on again. AndAlso stops at the first False, so
                ' the new value is parsed only when the first two tests pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so the explicit-choice flag stays False. Going
                    ' through Me.UseDefaultCredentials would record this automatic change as the
                    ' caller's own decision.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL changes only after the test above, and that test needs the old URL.
                ' If this assignment moved above the If, the test would compare the new URL with
                ' itself, and the automatic clearing could never happen.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property also uses Shadows, like Url. A write through a base-typed reference leaves
        ''' the flag unchanged, so the Url setter may still clear the value later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Like the Url getter, this reads straight from the base, so the shadowing view
                ' and the base view report the same value.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Example: a caller sets this to True and then points Url at a host other than
                ' localhost. The flag is now True, so the Url setter skips its clearing, and
                ' default credentials stay on for the new endpoint.
                MyBase.UseDefaultCredentials = value
                ' Any assignment here, True or False, counts as the caller's decision and stops
                ' the Url setter from changing the value afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CreateVariableCompleted As CreateVariableCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateVariableExCompleted As CreateVariableExCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteVariableCompleted As DeleteVariableCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVariableBooleanCompleted As ReadVariableBooleanCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVariableBooleanCompleted As WriteVariableBooleanCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVariableIntegerCompleted As ReadVariableIntegerCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVariableIntegerCompleted As WriteVariableIntegerCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVariableFloatCompleted As ReadVariableFloatCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVariableFloatCompleted As WriteVariableFloatCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVariableStringCompleted As ReadVariableStringCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVariableStringCompleted As WriteVariableStringCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVariableStringExCompleted As ReadVariableStringExCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVariableStringExCompleted As WriteVariableStringExCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableIDCompleted As GetVariableIDCompletedEventHandler
        
        '''<remarks/>
        Public Event VariableExistsCompleted As VariableExistsCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckVariableCompleted As CheckVariableCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableCompleted As GetVariableCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariablesCompleted As GetVariablesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableListCompleted As GetVariableListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableIDByNameCompleted As GetVariableIDByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableCustomProfileCompleted As SetVariableCustomProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableCustomActionCompleted As SetVariableCustomActionCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateVariableProfileCompleted As CreateVariableProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteVariableProfileCompleted As DeleteVariableProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableProfileTextCompleted As SetVariableProfileTextCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableProfileValuesCompleted As SetVariableProfileValuesCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableProfileDigitsCompleted As SetVariableProfileDigitsCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableProfileAssociationCompleted As SetVariableProfileAssociationCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableProfileAssociationsCompleted As SetVariableProfileAssociationsCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVariableProfileIconCompleted As SetVariableProfileIconCompletedEventHandler
        
        '''<remarks/>
        Public Event VariableProfileExistsCompleted As VariableProfileExistsCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckVariableProfileCompleted As CheckVariableProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableProfileCompleted As GetVariableProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableProfilesCompleted As GetVariableProfilesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableProfileListCompleted As GetVariableProfileListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVariableProfileListByTypeCompleted As GetVariableProfileListByTypeCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#CreateVariable", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function CreateVariable(ByVal VarType As TIPSVarType) As <System.Xml.Serialization.SoapElementAttribute("return")> UShort
            ' The first argument must equal this method's own name, because Invoke finds the SOAP
            ' metadata by reflecting on the method with that name. The object array must list the
            ' arguments in parameter order. The parameter names become the element names in the
            ' RPC message, so renaming VarType changes what the server receives. results(0) holds
            ' the value of the element named "return".
            Dim results() As Object = Me.Invoke("CreateVariable", New Object() {VarType})
            ' CType unboxes the UShort that the serializer placed at index 0, so the result lies
            ' between 0 and 65535. If results(0) were Nothing, the Visual Basic conversion would
            ' give 0 instead of throwing.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateVariableAsync(ByVal VarType As TIPSVarType)
            ' This overload passes Nothing as the user state. A call started this way cannot be
            ' singled out by CancelAsync, and only one such call should be pending at a time.
            Me.CreateVariableAsync(VarType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateVariableAsync(ByVal VarType As TIPSVarType, ByVal userState As Object)
            ' The delegate is created once, so repeated calls do not allocate a new one each time.
            If (Me.CreateVariableOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to Me, so each proxy instance sends completions to
                ' its own event subscribers and not to those of another instance.
                Me.CreateVariableOperationCompleted = AddressOf Me.OnCreateVariableOperationCompleted
            End If
            ' InvokeAsync returns at once. The delegate runs when the response arrives and is
            ' posted to the synchronization context that was current at this call. When the call
            ' starts on the Windows Forms UI thread, the Completed event therefore fires on that
            ' thread. Two calls pending at the same time on this instance need different userState
            ' values, because the base class rejects a duplicate with ArgumentException. The
            ' userState is also the key that CancelAsync uses.
            Me.InvokeAsync("CreateVariable", New Object() {VarType}, Me.CreateVariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs that the base class hands to the callback registered
        ''' in InvokeAsync.
        ''' </summary>
        Private Sub OnCreateVariableOperationCompleted(ByVal arg As Object)
            ' CreateVariableCompletedEvent is the backing field Visual Basic creates for the
            ' CreateVariableCompleted event. If no handler is attached, the outcome is dropped,
            ' including any error, and nothing else reports it.
            If (Not (Me.CreateVariableCompletedEvent) Is Nothing) Then
                ' The cast depends on the base class passing an InvokeCompletedEventArgs. Any
                ' other object here would throw InvalidCastException on the thread that runs the
                ' posted callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' Handlers should check Error and Cancelled before reading a result.
                RaiseEvent CreateVariableCompleted(Me, New CreateVariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#CreateVariableEx", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function CreateVariableEx(ByVal VarType As TIPSVarType, ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> UShort
            ' VariableID goes as the second argument, after VarType, matching the parameter order.
            Dim results() As Object = Me.Invoke("CreateVariableEx", New Object() {VarType, VariableID})
            ' Only index 0 is read. The operation has no ByRef parameters, so the array carries
            ' nothing after the return value.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateVariableExAsync(ByVal VarType As TIPSVarType, ByVal VariableID As UShort)
            ' No user state is passed. A handler of CreateVariableExCompleted therefore gets no
            ' caller object with which to match this completion to the VarType and VariableID that
            ' were sent.
            Me.CreateVariableExAsync(VarType, VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateVariableExAsync(ByVal VarType As TIPSVarType, ByVal VariableID As UShort, ByVal userState As Object)
            ' The first CreateVariableExAsync call on this instance creates the delegate, and
            ' later calls reuse it.
            If (Me.CreateVariableExOperationCompleted Is Nothing) Then
                Me.CreateVariableExOperationCompleted = AddressOf Me.OnCreateVariableExOperationCompleted
            End If
            ' The argument array mirrors the blocking CreateVariableEx, with VarType at index 0
            ' and VariableID at index 1. The call returns before the server answers.
            Me.InvokeAsync("CreateVariableEx", New Object() {VarType, VariableID}, Me.CreateVariableExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs through the synchronization context captured when InvokeAsync was called, and
        ''' turns the untyped completion into CreateVariableExCompleted.
        ''' </summary>
        Private Sub OnCreateVariableExOperationCompleted(ByVal arg As Object)
            ' Testing the backing field first skips the cast and the allocation of event arguments
            ' when no subscriber is attached.
            If (Not (Me.CreateVariableExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the new UShort ID sits at index 0 of invokeArgs.Results, the same
                ' array the blocking call reads. When the request failed, Error holds the
                ' exception.
                RaiseEvent CreateVariableExCompleted(Me, New CreateVariableExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#DeleteVariable", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub DeleteVariable(ByVal VariableID As UShort)
            ' A SOAP fault from the server surfaces as SoapException and a transport failure as
            ' WebException. Nothing is caught here, and the empty result array is ignored.
            Me.Invoke("DeleteVariable", New Object() {VariableID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteVariableAsync(ByVal VariableID As UShort)
            ' This forwards with no user state, so the completion carries no object that
            ' identifies which variable was deleted.
            Me.DeleteVariableAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteVariableAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' DeleteVariableAsync shares this first-use check with every other Async overload of
            ' the class, each on its own field.
            If (Me.DeleteVariableOperationCompleted Is Nothing) Then
                Me.DeleteVariableOperationCompleted = AddressOf Me.OnDeleteVariableOperationCompleted
            End If
            ' VariableID is the only parameter. Because no value comes back, completion can only
            ' signal success, failure or cancellation.
            Me.InvokeAsync("DeleteVariable", New Object() {VariableID}, Me.DeleteVariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for DeleteVariable requests started through either Async
        ''' overload.
        ''' </summary>
        Private Sub OnDeleteVariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteVariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' DeleteVariable returns nothing, so the plain AsyncCompletedEventArgs carries
                ' only the error, the cancel flag and the user state. The other void operations
                ' follow the same pattern.
                RaiseEvent DeleteVariableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#ReadVariableBoolean", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function ReadVariableBoolean(ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' This sends VariableID as the single RPC parameter and blocks the calling thread
            ' until the reply or an exception arrives.
            Dim results() As Object = Me.Invoke("ReadVariableBoolean", New Object() {VariableID})
            ' The boxed Boolean at index 0 is unboxed into the variable's value as the server
            ' reports it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadVariableBooleanAsync(ByVal VariableID As UShort)
            ' This forwards to the overload with user state and passes Nothing for it.
            Me.ReadVariableBooleanAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadVariableBooleanAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' The delegate is created here only once per instance. Pending reads then share it.
            If (Me.ReadVariableBooleanOperationCompleted Is Nothing) Then
                Me.ReadVariableBooleanOperationCompleted = AddressOf Me.OnReadVariableBooleanOperationCompleted
            End If
            ' The request holds the same single VariableID that the blocking ReadVariableBoolean
            ' sends.
            Me.InvokeAsync("ReadVariableBoolean", New Object() {VariableID}, Me.ReadVariableBooleanOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler receives the completion that the base class posted, and raises
        ''' ReadVariableBooleanCompleted with typed arguments.
        ''' </summary>
        Private Sub OnReadVariableBooleanOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadVariableBooleanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is passed through whole. On success, index 0 holds the
                ' Boolean value.
                RaiseEvent ReadVariableBooleanCompleted(Me, New ReadVariableBooleanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#WriteVariableBoolean", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub WriteVariableBoolean(ByVal VariableID As UShort, ByVal VarValue As Boolean)
            ' VariableID goes first and VarValue second, each boxed into the Object array. A fault
            ' from the server surfaces as SoapException, and a normal return means the server
            ' accepted the write.
            Me.Invoke("WriteVariableBoolean", New Object() {VariableID, VarValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableBooleanAsync(ByVal VariableID As UShort, ByVal VarValue As Boolean)
            ' This forwards to the three-argument overload without user state.
            Me.WriteVariableBooleanAsync(VariableID, VarValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableBooleanAsync(ByVal VariableID As UShort, ByVal VarValue As Boolean, ByVal userState As Object)
            ' This is the first-use creation of the WriteVariableBoolean completion delegate.
            If (Me.WriteVariableBooleanOperationCompleted Is Nothing) Then
                Me.WriteVariableBooleanOperationCompleted = AddressOf Me.OnWriteVariableBooleanOperationCompleted
            End If
            ' The same two values as the blocking WriteVariableBoolean are sent, in the same
            ' order. The user state travels only on the client side and is not sent to the server.
            Me.InvokeAsync("WriteVariableBoolean", New Object() {VariableID, VarValue}, Me.WriteVariableBooleanOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion handler for WriteVariableBoolean. It reports no result because
        ''' the operation returns none.
        ''' </summary>
        Private Sub OnWriteVariableBooleanOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVariableBooleanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The AsyncCompletedEventArgs carries only Error, Cancelled and UserState, so a
                ' subscriber sees success as Error being Nothing and Cancelled being False.
                RaiseEvent WriteVariableBooleanCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#ReadVariableInteger", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function ReadVariableInteger(ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> Integer
            ' The single VariableID is sent, and the reply's return element lands at index 0.
            Dim results() As Object = Me.Invoke("ReadVariableInteger", New Object() {VariableID})
            ' The result is a 32-bit signed Integer, unboxed from index 0. If index 0 were
            ' Nothing, the conversion would give 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadVariableIntegerAsync(ByVal VariableID As UShort)
            ' This is the ReadVariableInteger overload without user state.
            Me.ReadVariableIntegerAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadVariableIntegerAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' This creates the delegate on the first Async read of an Integer variable.
            If (Me.ReadVariableIntegerOperationCompleted Is Nothing) Then
                Me.ReadVariableIntegerOperationCompleted = AddressOf Me.OnReadVariableIntegerOperationCompleted
            End If
            ' Pending ReadVariableInteger requests with different user states can overlap, and
            ' each completes separately through the shared delegate.
            Me.InvokeAsync("ReadVariableInteger", New Object() {VariableID}, Me.ReadVariableIntegerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into ReadVariableIntegerCompleted.
        ''' </summary>
        Private Sub OnReadVariableIntegerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadVariableIntegerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the Integer at index 0 for the typed arguments to read.
                RaiseEvent ReadVariableIntegerCompleted(Me, New ReadVariableIntegerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#WriteVariableInteger", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub WriteVariableInteger(ByVal VariableID As UShort, ByVal VarValue As Integer)
            ' VarValue is sent as a 32-bit Integer. The full signed range is passed and no range
            ' check happens here.
            Me.Invoke("WriteVariableInteger", New Object() {VariableID, VarValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableIntegerAsync(ByVal VariableID As UShort, ByVal VarValue As Integer)
            ' This forwards with Nothing as user state.
            Me.WriteVariableIntegerAsync(VariableID, VarValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableIntegerAsync(ByVal VariableID As UShort, ByVal VarValue As Integer, ByVal userState As Object)
            ' This is the lazy creation of the WriteVariableInteger callback.
            If (Me.WriteVariableIntegerOperationCompleted Is Nothing) Then
                Me.WriteVariableIntegerOperationCompleted = AddressOf Me.OnWriteVariableIntegerOperationCompleted
            End If
            ' The argument order matches the blocking WriteVariableInteger: VariableID, then
            ' VarValue.
            Me.InvokeAsync("WriteVariableInteger", New Object() {VariableID, VarValue}, Me.WriteVariableIntegerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for WriteVariableInteger reports no result value.
        ''' </summary>
        Private Sub OnWriteVariableIntegerOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVariableIntegerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers check Error and Cancelled. No result exists to read.
                RaiseEvent WriteVariableIntegerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#ReadVariableFloat", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function ReadVariableFloat(ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> Double
            ' The Float operations carry their value as Double in both directions.
            Dim results() As Object = Me.Invoke("ReadVariableFloat", New Object() {VariableID})
            ' The Double is unboxed from index 0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadVariableFloatAsync(ByVal VariableID As UShort)
            ' This forwards with Nothing as user state.
            Me.ReadVariableFloatAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadVariableFloatAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' The first ReadVariableFloatAsync call creates the delegate here.
            If (Me.ReadVariableFloatOperationCompleted Is Nothing) Then
                Me.ReadVariableFloatOperationCompleted = AddressOf Me.OnReadVariableFloatOperationCompleted
            End If
            ' The request carries only VariableID. The Double reply arrives in the completion.
            Me.InvokeAsync("ReadVariableFloat", New Object() {VariableID}, Me.ReadVariableFloatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into ReadVariableFloatCompleted.
        ''' </summary>
        Private Sub OnReadVariableFloatOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadVariableFloatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the Double reply is at index 0 of Results.
                RaiseEvent ReadVariableFloatCompleted(Me, New ReadVariableFloatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#WriteVariableFloat", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub WriteVariableFloat(ByVal VariableID As UShort, ByVal VarValue As Double)
            ' VarValue is sent as a Double, and no rounding or range check happens here.
            Me.Invoke("WriteVariableFloat", New Object() {VariableID, VarValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableFloatAsync(ByVal VariableID As UShort, ByVal VarValue As Double)
            ' This is the WriteVariableFloat overload without user state.
            Me.WriteVariableFloatAsync(VariableID, VarValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableFloatAsync(ByVal VariableID As UShort, ByVal VarValue As Double, ByVal userState As Object)
            ' This is the lazy creation of the WriteVariableFloat callback.
            If (Me.WriteVariableFloatOperationCompleted Is Nothing) Then
                Me.WriteVariableFloatOperationCompleted = AddressOf Me.OnWriteVariableFloatOperationCompleted
            End If
            ' VariableID and the Double VarValue go in the same positions as in the blocking call.
            Me.InvokeAsync("WriteVariableFloat", New Object() {VariableID, VarValue}, Me.WriteVariableFloatOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for WriteVariableFloat carries no result.
        ''' </summary>
        Private Sub OnWriteVariableFloatOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVariableFloatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancel flag and the user state reach the subscriber.
                RaiseEvent WriteVariableFloatCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#ReadVariableString", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function ReadVariableString(ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' This sends VariableID and waits for the string reply.
            Dim results() As Object = Me.Invoke("ReadVariableString", New Object() {VariableID})
            ' CType to String keeps Nothing as Nothing. If index 0 is Nothing, the caller receives
            ' Nothing, not an exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadVariableStringAsync(ByVal VariableID As UShort)
            ' This forwards with Nothing as user state.
            Me.ReadVariableStringAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadVariableStringAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' The delegate for ReadVariableString is created on first use.
            If (Me.ReadVariableStringOperationCompleted Is Nothing) Then
                Me.ReadVariableStringOperationCompleted = AddressOf Me.OnReadVariableStringOperationCompleted
            End If
            ' Only VariableID is sent. The string arrives later through
            ' ReadVariableStringCompleted.
            Me.InvokeAsync("ReadVariableString", New Object() {VariableID}, Me.ReadVariableStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into ReadVariableStringCompleted.
        ''' </summary>
        Private Sub OnReadVariableStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadVariableStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string reply sits at index 0 of Results.
                RaiseEvent ReadVariableStringCompleted(Me, New ReadVariableStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#WriteVariableString", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub WriteVariableString(ByVal VariableID As UShort, ByVal VarValue As String)
            ' VarValue is sent as given, after VariableID. The encoded serializer escapes XML
            ' special characters in the string.
            Me.Invoke("WriteVariableString", New Object() {VariableID, VarValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableStringAsync(ByVal VariableID As UShort, ByVal VarValue As String)
            ' This is the WriteVariableString overload without user state.
            Me.WriteVariableStringAsync(VariableID, VarValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableStringAsync(ByVal VariableID As UShort, ByVal VarValue As String, ByVal userState As Object)
            ' This is the lazy creation of the WriteVariableString callback.
            If (Me.WriteVariableStringOperationCompleted Is Nothing) Then
                Me.WriteVariableStringOperationCompleted = AddressOf Me.OnWriteVariableStringOperationCompleted
            End If
            ' The argument order matches the blocking WriteVariableString.
            Me.InvokeAsync("WriteVariableString", New Object() {VariableID, VarValue}, Me.WriteVariableStringOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for WriteVariableString reports no result.
        ''' </summary>
        Private Sub OnWriteVariableStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVariableStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers learn only the outcome, not a value.
                RaiseEvent WriteVariableStringCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#ReadVariableStringEx", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function ReadVariableStringEx(ByVal VariableID As UShort, ByRef Base64Encoded As Boolean) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Base64Encoded is sent to the server and then overwritten from results(1), the second
            ' value in the response after the return element. The returned string is not decoded
            ' here.
            Dim results() As Object = Me.Invoke("ReadVariableStringEx", New Object() {VariableID, Base64Encoded})
            ' Example: the caller passes False, and the response carries True at index 1. After
            ' the call the caller's variable is True, and the string from index 0 is returned as
            ' received. This line runs before the Return, so if the conversion at index 1 threw,
            ' no string would be returned either.
            Base64Encoded = CType(results(1),Boolean)
            ' The string is the first value of the response, and the flag written back above is
            ' the second.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReadVariableStringExAsync(ByVal VariableID As UShort, ByVal Base64Encoded As Boolean)
            ' This overload takes Base64Encoded ByVal, so unlike the blocking call, the caller's
            ' variable is never updated.
            Me.ReadVariableStringExAsync(VariableID, Base64Encoded, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReadVariableStringExAsync(ByVal VariableID As UShort, ByVal Base64Encoded As Boolean, ByVal userState As Object)
            ' The first ReadVariableStringExAsync call creates the delegate here.
            If (Me.ReadVariableStringExOperationCompleted Is Nothing) Then
                Me.ReadVariableStringExOperationCompleted = AddressOf Me.OnReadVariableStringExOperationCompleted
            End If
            ' Base64Encoded is sent with the request, but the value returned by the server does
            ' not reach the caller's variable.
            Me.InvokeAsync("ReadVariableStringEx", New Object() {VariableID, Base64Encoded}, Me.ReadVariableStringExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into ReadVariableStringExCompleted.
        ''' </summary>
        Private Sub OnReadVariableStringExOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadVariableStringExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results carries the string at index 0 and the returned Base64Encoded
                ' flag at index 1. This is the only place the Async path sees that flag.
                RaiseEvent ReadVariableStringExCompleted(Me, New ReadVariableStringExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#WriteVariableStringEx", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub WriteVariableStringEx(ByVal VariableID As UShort, ByVal VarValue As String, ByVal Base64Encoded As Boolean)
            ' VarValue is sent exactly as given and no Base64 conversion happens here. Any
            ' encoding that Base64Encoded announces has to be done by the caller.
            Me.Invoke("WriteVariableStringEx", New Object() {VariableID, VarValue, Base64Encoded})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableStringExAsync(ByVal VariableID As UShort, ByVal VarValue As String, ByVal Base64Encoded As Boolean)
            ' This forwards the three values with Nothing as user state.
            Me.WriteVariableStringExAsync(VariableID, VarValue, Base64Encoded, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WriteVariableStringExAsync(ByVal VariableID As UShort, ByVal VarValue As String, ByVal Base64Encoded As Boolean, ByVal userState As Object)
            ' This is the lazy creation of the WriteVariableStringEx callback.
            If (Me.WriteVariableStringExOperationCompleted Is Nothing) Then
                Me.WriteVariableStringExOperationCompleted = AddressOf Me.OnWriteVariableStringExOperationCompleted
            End If
            ' The order is VariableID, VarValue, Base64Encoded, the same as in the blocking
            ' WriteVariableStringEx.
            Me.InvokeAsync("WriteVariableStringEx", New Object() {VariableID, VarValue, Base64Encoded}, Me.WriteVariableStringExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for WriteVariableStringEx reports no result.
        ''' </summary>
        Private Sub OnWriteVariableStringExOperationCompleted(ByVal arg As Object)
            If (Not (Me.WriteVariableStringExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancel flag and the user state are passed on.
                RaiseEvent WriteVariableStringExCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableID", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableID(ByVal VarName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> UShort
            ' The name is sent as given. Any lookup failure on the server comes back as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("GetVariableID", New Object() {VarName})
            ' The UShort ID at index 0 is unboxed. A Nothing here would convert to 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableIDAsync(ByVal VarName As String)
            ' This forwards with Nothing as user state.
            Me.GetVariableIDAsync(VarName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableIDAsync(ByVal VarName As String, ByVal userState As Object)
            ' The delegate for GetVariableID is created on first use.
            If (Me.GetVariableIDOperationCompleted Is Nothing) Then
                Me.GetVariableIDOperationCompleted = AddressOf Me.OnGetVariableIDOperationCompleted
            End If
            ' The name goes unchanged as the single parameter.
            Me.InvokeAsync("GetVariableID", New Object() {VarName}, Me.GetVariableIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableIDCompleted.
        ''' </summary>
        Private Sub OnGetVariableIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the found ID is at index 0 of Results.
                RaiseEvent GetVariableIDCompleted(Me, New GetVariableIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#VariableExists", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function VariableExists(ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' A fault from the server throws instead of returning False. So False only comes from
            ' a normal reply.
            Dim results() As Object = Me.Invoke("VariableExists", New Object() {VariableID})
            ' The Boolean answer is unboxed from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VariableExistsAsync(ByVal VariableID As UShort)
            ' This is the VariableExists overload without user state.
            Me.VariableExistsAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VariableExistsAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' This is the lazy creation of the VariableExists callback.
            If (Me.VariableExistsOperationCompleted Is Nothing) Then
                Me.VariableExistsOperationCompleted = AddressOf Me.OnVariableExistsOperationCompleted
            End If
            ' Only VariableID is sent. The Boolean answer arrives in the completion.
            Me.InvokeAsync("VariableExists", New Object() {VariableID}, Me.VariableExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into VariableExistsCompleted.
        ''' </summary>
        Private Sub OnVariableExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.VariableExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fault arrives in Error. The Boolean answer is at index 0 of Results only when
                ' Error is Nothing.
                RaiseEvent VariableExistsCompleted(Me, New VariableExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#CheckVariable", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub CheckVariable(ByVal VariableID As UShort)
            ' CheckVariable returns nothing, so its only outcomes are a normal return or an
            ' exception.
            Me.Invoke("CheckVariable", New Object() {VariableID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckVariableAsync(ByVal VariableID As UShort)
            ' This forwards with Nothing as user state.
            Me.CheckVariableAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckVariableAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' The first CheckVariableAsync call creates the delegate here.
            If (Me.CheckVariableOperationCompleted Is Nothing) Then
                Me.CheckVariableOperationCompleted = AddressOf Me.OnCheckVariableOperationCompleted
            End If
            ' The request carries only VariableID.
            Me.InvokeAsync("CheckVariable", New Object() {VariableID}, Me.CheckVariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for CheckVariable forwards only the outcome.
        ''' </summary>
        Private Sub OnCheckVariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckVariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation, a subscriber reads the answer from Error alone: Nothing
                ' means the server returned normally.
                RaiseEvent CheckVariableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariable", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariable(ByVal VariableID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> TIPSVariable
            ' results(0) is deserialized into TIPSVariable as declared in the return type.
            Dim results() As Object = Me.Invoke("GetVariable", New Object() {VariableID})
            ' CType converts the deserialized object at index 0 to TIPSVariable, the declared
            ' return type.
            Return CType(results(0),TIPSVariable)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableAsync(ByVal VariableID As UShort)
            ' This forwards with Nothing as user state.
            Me.GetVariableAsync(VariableID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableAsync(ByVal VariableID As UShort, ByVal userState As Object)
            ' This is the lazy creation of the GetVariable callback.
            If (Me.GetVariableOperationCompleted Is Nothing) Then
                Me.GetVariableOperationCompleted = AddressOf Me.OnGetVariableOperationCompleted
            End If
            ' Only VariableID is sent. The TIPSVariable arrives in the completion.
            Me.InvokeAsync("GetVariable", New Object() {VariableID}, Me.GetVariableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableCompleted.
        ''' </summary>
        Private Sub OnGetVariableOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the TIPSVariable is at index 0 of Results.
                RaiseEvent GetVariableCompleted(Me, New GetVariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariables", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariables(ByVal VariableIDs() As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> TIPSVariable()
            ' The UShort array travels as one argument. It is wrapped in its own element of the
            ' parameter array.
            Dim results() As Object = Me.Invoke("GetVariables", New Object() {VariableIDs})
            ' CType to TIPSVariable() is a reference cast, so a Nothing at index 0 is returned as
            ' Nothing. The server, not this code, decides how many items come back for the IDs
            ' sent.
            Return CType(results(0),TIPSVariable())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariablesAsync(ByVal VariableIDs() As UShort)
            ' This forwards the ID array with Nothing as user state.
            Me.GetVariablesAsync(VariableIDs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariablesAsync(ByVal VariableIDs() As UShort, ByVal userState As Object)
            ' The delegate for GetVariables is created on first use.
            If (Me.GetVariablesOperationCompleted Is Nothing) Then
                Me.GetVariablesOperationCompleted = AddressOf Me.OnGetVariablesOperationCompleted
            End If
            ' A UShort array does not convert to Object() the way a String array does. That makes
            ' no difference here, because it is wrapped as a single element just as in the
            ' blocking call.
            Me.InvokeAsync("GetVariables", New Object() {VariableIDs}, Me.GetVariablesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariablesCompleted.
        ''' </summary>
        Private Sub OnGetVariablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, index 0 of Results holds the TIPSVariable array.
                RaiseEvent GetVariablesCompleted(Me, New GetVariablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableList", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableList() As <System.Xml.Serialization.SoapElementAttribute("return")> UShort()
            ' New Object(-1) {} is a zero-length array, because Visual Basic reads -1 as the upper
            ' bound. GetVariableList therefore sends no parameters.
            Dim results() As Object = Me.Invoke("GetVariableList", New Object(-1) {})
            ' The ID array is cast straight from index 0. A Nothing there reaches the caller as
            ' Nothing.
            Return CType(results(0),UShort())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableListAsync()
            ' This is the GetVariableListAsync overload without arguments. Its only job is to pass
            ' Nothing as user state.
            Me.GetVariableListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableListAsync(ByVal userState As Object)
            ' This is the lazy creation of the GetVariableList callback.
            If (Me.GetVariableListOperationCompleted Is Nothing) Then
                Me.GetVariableListOperationCompleted = AddressOf Me.OnGetVariableListOperationCompleted
            End If
            ' The zero-length argument array matches the blocking GetVariableList.
            Me.InvokeAsync("GetVariableList", New Object(-1) {}, Me.GetVariableListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableListCompleted.
        ''' </summary>
        Private Sub OnGetVariableListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the UShort array is at index 0 of Results.
                RaiseEvent GetVariableListCompleted(Me, New GetVariableListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableIDByName", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableIDByName(ByVal Name As String, ByVal ParentID As UShort) As <System.Xml.Serialization.SoapElementAttribute("return")> UShort
            ' Name comes first, then ParentID, matching the parameter order.
            Dim results() As Object = Me.Invoke("GetVariableIDByName", New Object() {Name, ParentID})
            ' The UShort ID found under ParentID comes from index 0.
            Return CType(results(0),UShort)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableIDByNameAsync(ByVal Name As String, ByVal ParentID As UShort)
            ' This forwards the name and parent with Nothing as user state.
            Me.GetVariableIDByNameAsync(Name, ParentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableIDByNameAsync(ByVal Name As String, ByVal ParentID As UShort, ByVal userState As Object)
            ' The first GetVariableIDByNameAsync call creates the delegate here.
            If (Me.GetVariableIDByNameOperationCompleted Is Nothing) Then
                Me.GetVariableIDByNameOperationCompleted = AddressOf Me.OnGetVariableIDByNameOperationCompleted
            End If
            ' Name stays at index 0 and ParentID at index 1, the same as in the blocking call.
            Me.InvokeAsync("GetVariableIDByName", New Object() {Name, ParentID}, Me.GetVariableIDByNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableIDByNameCompleted.
        ''' </summary>
        Private Sub OnGetVariableIDByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableIDByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the ID is at index 0 of Results.
                RaiseEvent GetVariableIDByNameCompleted(Me, New GetVariableIDByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableCustomProfile", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableCustomProfile(ByVal VariableID As UShort, ByVal VarProfileName As String)
            ' VariableID comes first, then the profile name. The name is sent as given, and
            ' nothing checks here whether that profile exists.
            Me.Invoke("SetVariableCustomProfile", New Object() {VariableID, VarProfileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableCustomProfileAsync(ByVal VariableID As UShort, ByVal VarProfileName As String)
            ' This forwards with Nothing as user state.
            Me.SetVariableCustomProfileAsync(VariableID, VarProfileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableCustomProfileAsync(ByVal VariableID As UShort, ByVal VarProfileName As String, ByVal userState As Object)
            ' This is the lazy creation of the SetVariableCustomProfile callback.
            If (Me.SetVariableCustomProfileOperationCompleted Is Nothing) Then
                Me.SetVariableCustomProfileOperationCompleted = AddressOf Me.OnSetVariableCustomProfileOperationCompleted
            End If
            ' The two values keep the blocking call's order.
            Me.InvokeAsync("SetVariableCustomProfile", New Object() {VariableID, VarProfileName}, Me.SetVariableCustomProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableCustomProfile reports no result.
        ''' </summary>
        Private Sub OnSetVariableCustomProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableCustomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the outcome reaches subscribers.
                RaiseEvent SetVariableCustomProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableCustomAction", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableCustomAction(ByVal VariableID As UShort, ByVal ScriptID As UShort)
            ' ScriptID goes second, after VariableID, both as UShort.
            Me.Invoke("SetVariableCustomAction", New Object() {VariableID, ScriptID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableCustomActionAsync(ByVal VariableID As UShort, ByVal ScriptID As UShort)
            ' This forwards both IDs with Nothing as user state.
            Me.SetVariableCustomActionAsync(VariableID, ScriptID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableCustomActionAsync(ByVal VariableID As UShort, ByVal ScriptID As UShort, ByVal userState As Object)
            ' The delegate for SetVariableCustomAction is created on first use.
            If (Me.SetVariableCustomActionOperationCompleted Is Nothing) Then
                Me.SetVariableCustomActionOperationCompleted = AddressOf Me.OnSetVariableCustomActionOperationCompleted
            End If
            ' VariableID is at index 0 and ScriptID at index 1, both UShort.
            Me.InvokeAsync("SetVariableCustomAction", New Object() {VariableID, ScriptID}, Me.SetVariableCustomActionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableCustomAction reports no result.
        ''' </summary>
        Private Sub OnSetVariableCustomActionOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableCustomActionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the error, the cancel flag and the user state.
                RaiseEvent SetVariableCustomActionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#CreateVariableProfile", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub CreateVariableProfile(ByVal VarProfileName As String, ByVal VarProfileType As TIPSVarType)
            ' The XmlSerializer writes enum members by name. A TIPSVarType value that is not one
            ' of its declared members fails during serialization, before anything is sent.
            Me.Invoke("CreateVariableProfile", New Object() {VarProfileName, VarProfileType})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateVariableProfileAsync(ByVal VarProfileName As String, ByVal VarProfileType As TIPSVarType)
            ' This forwards the name and type with Nothing as user state.
            Me.CreateVariableProfileAsync(VarProfileName, VarProfileType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateVariableProfileAsync(ByVal VarProfileName As String, ByVal VarProfileType As TIPSVarType, ByVal userState As Object)
            ' This is the lazy creation of the CreateVariableProfile callback.
            If (Me.CreateVariableProfileOperationCompleted Is Nothing) Then
                Me.CreateVariableProfileOperationCompleted = AddressOf Me.OnCreateVariableProfileOperationCompleted
            End If
            ' The enum value is serialized as it is in the blocking call. A value that is not a
            ' declared member fails when the request is written, and that failure then arrives
            ' through the completion.
            Me.InvokeAsync("CreateVariableProfile", New Object() {VarProfileName, VarProfileType}, Me.CreateVariableProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for CreateVariableProfile reports no result.
        ''' </summary>
        Private Sub OnCreateVariableProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateVariableProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds any serialization failure or server fault for this request.
                RaiseEvent CreateVariableProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#DeleteVariableProfile", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub DeleteVariableProfile(ByVal VarProfileName As String)
            ' The profile name is the only parameter, sent as given.
            Me.Invoke("DeleteVariableProfile", New Object() {VarProfileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteVariableProfileAsync(ByVal VarProfileName As String)
            ' This forwards with Nothing as user state.
            Me.DeleteVariableProfileAsync(VarProfileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteVariableProfileAsync(ByVal VarProfileName As String, ByVal userState As Object)
            ' The first DeleteVariableProfileAsync call creates the delegate here.
            If (Me.DeleteVariableProfileOperationCompleted Is Nothing) Then
                Me.DeleteVariableProfileOperationCompleted = AddressOf Me.OnDeleteVariableProfileOperationCompleted
            End If
            ' Only the name travels. The completion reports whether the server accepted it.
            Me.InvokeAsync("DeleteVariableProfile", New Object() {VarProfileName}, Me.DeleteVariableProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for DeleteVariableProfile reports no result.
        ''' </summary>
        Private Sub OnDeleteVariableProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteVariableProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the outcome is raised to subscribers.
                RaiseEvent DeleteVariableProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableProfileText", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableProfileText(ByVal VarProfileName As String, ByVal Prefix As String, ByVal Suffix As String)
            ' Prefix and Suffix are sent as given, in that order after the profile name.
            Me.Invoke("SetVariableProfileText", New Object() {VarProfileName, Prefix, Suffix})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileTextAsync(ByVal VarProfileName As String, ByVal Prefix As String, ByVal Suffix As String)
            ' This forwards the three strings with Nothing as user state.
            Me.SetVariableProfileTextAsync(VarProfileName, Prefix, Suffix, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileTextAsync(ByVal VarProfileName As String, ByVal Prefix As String, ByVal Suffix As String, ByVal userState As Object)
            ' This is the lazy creation of the SetVariableProfileText callback.
            If (Me.SetVariableProfileTextOperationCompleted Is Nothing) Then
                Me.SetVariableProfileTextOperationCompleted = AddressOf Me.OnSetVariableProfileTextOperationCompleted
            End If
            ' The order is name, Prefix, Suffix. Swapping Prefix and Suffix here would swap them
            ' on the server.
            Me.InvokeAsync("SetVariableProfileText", New Object() {VarProfileName, Prefix, Suffix}, Me.SetVariableProfileTextOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableProfileText reports no result.
        ''' </summary>
        Private Sub OnSetVariableProfileTextOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableProfileTextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers see only Error, Cancelled and UserState.
                RaiseEvent SetVariableProfileTextCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableProfileValues", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableProfileValues(ByVal VarProfileName As String, ByVal MinValue As Double, ByVal MaxValue As Double, ByVal StepSize As Double)
            ' Position in this array, not name, decides which value is written as MinValue,
            ' MaxValue and StepSize. Reordering the entries would swap the range limits or the
            ' step.
            Me.Invoke("SetVariableProfileValues", New Object() {VarProfileName, MinValue, MaxValue, StepSize})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileValuesAsync(ByVal VarProfileName As String, ByVal MinValue As Double, ByVal MaxValue As Double, ByVal StepSize As Double)
            ' This forwards the four values with Nothing as user state.
            Me.SetVariableProfileValuesAsync(VarProfileName, MinValue, MaxValue, StepSize, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileValuesAsync(ByVal VarProfileName As String, ByVal MinValue As Double, ByVal MaxValue As Double, ByVal StepSize As Double, ByVal userState As Object)
            ' The delegate for SetVariableProfileValues is created on first use.
            If (Me.SetVariableProfileValuesOperationCompleted Is Nothing) Then
                Me.SetVariableProfileValuesOperationCompleted = AddressOf Me.OnSetVariableProfileValuesOperationCompleted
            End If
            ' Example: MinValue 0, MaxValue 100 and StepSize 5 go out as the second, third and
            ' fourth parameters. Nothing here checks that MinValue is below MaxValue or that
            ' StepSize is positive.
            Me.InvokeAsync("SetVariableProfileValues", New Object() {VarProfileName, MinValue, MaxValue, StepSize}, Me.SetVariableProfileValuesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableProfileValues reports no result.
        ''' </summary>
        Private Sub OnSetVariableProfileValuesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableProfileValuesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the outcome reaches subscribers.
                RaiseEvent SetVariableProfileValuesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableProfileDigits", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableProfileDigits(ByVal VarProfileName As String, ByVal Digits As Integer)
            ' Digits is sent as any Integer, including negative values. No range check happens
            ' here.
            Me.Invoke("SetVariableProfileDigits", New Object() {VarProfileName, Digits})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileDigitsAsync(ByVal VarProfileName As String, ByVal Digits As Integer)
            ' This forwards the name and digit count with Nothing as user state.
            Me.SetVariableProfileDigitsAsync(VarProfileName, Digits, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileDigitsAsync(ByVal VarProfileName As String, ByVal Digits As Integer, ByVal userState As Object)
            ' This is the lazy creation of the SetVariableProfileDigits callback.
            If (Me.SetVariableProfileDigitsOperationCompleted Is Nothing) Then
                Me.SetVariableProfileDigitsOperationCompleted = AddressOf Me.OnSetVariableProfileDigitsOperationCompleted
            End If
            ' Digits goes as a 32-bit Integer after the profile name.
            Me.InvokeAsync("SetVariableProfileDigits", New Object() {VarProfileName, Digits}, Me.SetVariableProfileDigitsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableProfileDigits reports no result.
        ''' </summary>
        Private Sub OnSetVariableProfileDigitsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableProfileDigitsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers check Error to learn whether the server took the value.
                RaiseEvent SetVariableProfileDigitsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableProfileAssociation", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableProfileAssociation(ByVal VarProfileName As String, ByVal AssociationValue As Double, ByVal AssociationName As String, ByVal AssociationIcon As String, ByVal AssociationColor As Integer)
            ' The five values must stay in parameter order: name, value, association name, icon,
            ' color.
            Me.Invoke("SetVariableProfileAssociation", New Object() {VarProfileName, AssociationValue, AssociationName, AssociationIcon, AssociationColor})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileAssociationAsync(ByVal VarProfileName As String, ByVal AssociationValue As Double, ByVal AssociationName As String, ByVal AssociationIcon As String, ByVal AssociationColor As Integer)
            ' This forwards all five values with Nothing as user state.
            Me.SetVariableProfileAssociationAsync(VarProfileName, AssociationValue, AssociationName, AssociationIcon, AssociationColor, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileAssociationAsync(ByVal VarProfileName As String, ByVal AssociationValue As Double, ByVal AssociationName As String, ByVal AssociationIcon As String, ByVal AssociationColor As Integer, ByVal userState As Object)
            ' The first SetVariableProfileAssociationAsync call creates the delegate here.
            If (Me.SetVariableProfileAssociationOperationCompleted Is Nothing) Then
                Me.SetVariableProfileAssociationOperationCompleted = AddressOf Me.OnSetVariableProfileAssociationOperationCompleted
            End If
            ' Example: value 1, name On, an icon string and color 65280 would go out as the second
            ' to fifth parameters. AssociationValue is a Double and AssociationColor an Integer,
            ' so swapping them would not compile under Option Strict On but is accepted under
            ' Option Strict Off.
            Me.InvokeAsync("SetVariableProfileAssociation", New Object() {VarProfileName, AssociationValue, AssociationName, AssociationIcon, AssociationColor}, Me.SetVariableProfileAssociationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableProfileAssociation reports no result.
        ''' </summary>
        Private Sub OnSetVariableProfileAssociationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableProfileAssociationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the error, the cancel flag and the user state are passed on.
                RaiseEvent SetVariableProfileAssociationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableProfileAssociations", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableProfileAssociations(ByVal VarProfileName As String, ByVal Associations() As TIPSValueAssociation)
            ' Associations travels as a single element of the parameter array. Its items are
            ' serialized as TIPSValueAssociation, the type named in the class's SoapInclude.
            Me.Invoke("SetVariableProfileAssociations", New Object() {VarProfileName, Associations})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileAssociationsAsync(ByVal VarProfileName As String, ByVal Associations() As TIPSValueAssociation)
            ' This forwards the name and the association array with Nothing as user state.
            Me.SetVariableProfileAssociationsAsync(VarProfileName, Associations, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileAssociationsAsync(ByVal VarProfileName As String, ByVal Associations() As TIPSValueAssociation, ByVal userState As Object)
            ' This is the lazy creation of the SetVariableProfileAssociations callback.
            If (Me.SetVariableProfileAssociationsOperationCompleted Is Nothing) Then
                Me.SetVariableProfileAssociationsOperationCompleted = AddressOf Me.OnSetVariableProfileAssociationsOperationCompleted
            End If
            ' The array is one element of the argument array, the same as in the blocking call, so
            ' the whole set goes in a single request.
            Me.InvokeAsync("SetVariableProfileAssociations", New Object() {VarProfileName, Associations}, Me.SetVariableProfileAssociationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableProfileAssociations reports no result.
        ''' </summary>
        Private Sub OnSetVariableProfileAssociationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableProfileAssociationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers see only the outcome of the batch, not one result per association.
                RaiseEvent SetVariableProfileAssociationsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#SetVariableProfileIcon", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub SetVariableProfileIcon(ByVal VarProfileName As String, ByVal Icon As String)
            ' The profile name comes first, then Icon, both sent as given.
            Me.Invoke("SetVariableProfileIcon", New Object() {VarProfileName, Icon})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileIconAsync(ByVal VarProfileName As String, ByVal Icon As String)
            ' This forwards with Nothing as user state.
            Me.SetVariableProfileIconAsync(VarProfileName, Icon, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetVariableProfileIconAsync(ByVal VarProfileName As String, ByVal Icon As String, ByVal userState As Object)
            ' The delegate for SetVariableProfileIcon is created on first use.
            If (Me.SetVariableProfileIconOperationCompleted Is Nothing) Then
                Me.SetVariableProfileIconOperationCompleted = AddressOf Me.OnSetVariableProfileIconOperationCompleted
            End If
            ' The two strings keep the blocking call's order.
            Me.InvokeAsync("SetVariableProfileIcon", New Object() {VarProfileName, Icon}, Me.SetVariableProfileIconOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for SetVariableProfileIcon reports no result.
        ''' </summary>
        Private Sub OnSetVariableProfileIconOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetVariableProfileIconCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the outcome reaches subscribers.
                RaiseEvent SetVariableProfileIconCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#VariableProfileExists", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function VariableProfileExists(ByVal VarProfileName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> Boolean
            ' As with VariableExists, a fault throws rather than producing False.
            Dim results() As Object = Me.Invoke("VariableProfileExists", New Object() {VarProfileName})
            ' The Boolean answer for the named profile is unboxed from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VariableProfileExistsAsync(ByVal VarProfileName As String)
            ' This forwards with Nothing as user state.
            Me.VariableProfileExistsAsync(VarProfileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VariableProfileExistsAsync(ByVal VarProfileName As String, ByVal userState As Object)
            ' This is the lazy creation of the VariableProfileExists callback.
            If (Me.VariableProfileExistsOperationCompleted Is Nothing) Then
                Me.VariableProfileExistsOperationCompleted = AddressOf Me.OnVariableProfileExistsOperationCompleted
            End If
            ' Only the profile name is sent. The Boolean answer arrives in the completion.
            Me.InvokeAsync("VariableProfileExists", New Object() {VarProfileName}, Me.VariableProfileExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into VariableProfileExistsCompleted.
        ''' </summary>
        Private Sub OnVariableProfileExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.VariableProfileExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the Boolean is at index 0 of Results. A fault arrives in Error
                ' instead.
                RaiseEvent VariableProfileExistsCompleted(Me, New VariableProfileExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#CheckVariableProfile", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Sub CheckVariableProfile(ByVal VarProfileName As String)
            ' CheckVariableProfile returns nothing, so its only outcomes are a normal return or an
            ' exception.
            Me.Invoke("CheckVariableProfile", New Object() {VarProfileName})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckVariableProfileAsync(ByVal VarProfileName As String)
            ' This forwards with Nothing as user state.
            Me.CheckVariableProfileAsync(VarProfileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckVariableProfileAsync(ByVal VarProfileName As String, ByVal userState As Object)
            ' The first CheckVariableProfileAsync call creates the delegate here.
            If (Me.CheckVariableProfileOperationCompleted Is Nothing) Then
                Me.CheckVariableProfileOperationCompleted = AddressOf Me.OnCheckVariableProfileOperationCompleted
            End If
            ' Only the profile name is sent.
            Me.InvokeAsync("CheckVariableProfile", New Object() {VarProfileName}, Me.CheckVariableProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler for CheckVariableProfile forwards only the outcome.
        ''' </summary>
        Private Sub OnCheckVariableProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckVariableProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error being Nothing is the only sign that the server returned normally.
                RaiseEvent CheckVariableProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableProfile", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableProfile(ByVal VarProfileName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> TIPSVarProfile
            ' results(0) is deserialized into TIPSVarProfile.
            Dim results() As Object = Me.Invoke("GetVariableProfile", New Object() {VarProfileName})
            ' CType converts the object at index 0 to TIPSVarProfile, the declared return type.
            Return CType(results(0),TIPSVarProfile)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfileAsync(ByVal VarProfileName As String)
            ' This forwards with Nothing as user state.
            Me.GetVariableProfileAsync(VarProfileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfileAsync(ByVal VarProfileName As String, ByVal userState As Object)
            ' This is the lazy creation of the GetVariableProfile callback.
            If (Me.GetVariableProfileOperationCompleted Is Nothing) Then
                Me.GetVariableProfileOperationCompleted = AddressOf Me.OnGetVariableProfileOperationCompleted
            End If
            ' Only the name is sent. The TIPSVarProfile arrives in the completion.
            Me.InvokeAsync("GetVariableProfile", New Object() {VarProfileName}, Me.GetVariableProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableProfileCompleted.
        ''' </summary>
        Private Sub OnGetVariableProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the TIPSVarProfile is at index 0 of Results.
                RaiseEvent GetVariableProfileCompleted(Me, New GetVariableProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableProfiles", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableProfiles(ByVal VarProfileNames() As String) As <System.Xml.Serialization.SoapElementAttribute("return")> TIPSVarProfile()
            ' String() converts to Object() by array covariance. Without the wrapping array, each
            ' profile name would be sent as a separate parameter, and the call would no longer
            ' match the one-parameter operation.
            Dim results() As Object = Me.Invoke("GetVariableProfiles", New Object() {VarProfileNames})
            ' The TIPSVarProfile array at index 0 is cast by reference, so Nothing stays Nothing.
            ' The server decides how the items match the names sent.
            Return CType(results(0),TIPSVarProfile())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfilesAsync(ByVal VarProfileNames() As String)
            ' This forwards the name array with Nothing as user state.
            Me.GetVariableProfilesAsync(VarProfileNames, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfilesAsync(ByVal VarProfileNames() As String, ByVal userState As Object)
            ' The delegate for GetVariableProfiles is created on first use.
            If (Me.GetVariableProfilesOperationCompleted Is Nothing) Then
                Me.GetVariableProfilesOperationCompleted = AddressOf Me.OnGetVariableProfilesOperationCompleted
            End If
            ' The name array is wrapped as one element here too, so the asynchronous request has
            ' the same single parameter as the blocking one.
            Me.InvokeAsync("GetVariableProfiles", New Object() {VarProfileNames}, Me.GetVariableProfilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableProfilesCompleted.
        ''' </summary>
        Private Sub OnGetVariableProfilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, index 0 of Results holds the TIPSVarProfile array.
                RaiseEvent GetVariableProfilesCompleted(Me, New GetVariableProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableProfileList", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableProfileList() As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            ' This sends no parameters, as in GetVariableList. results(0) holds the array of
            ' profile names.
            Dim results() As Object = Me.Invoke("GetVariableProfileList", New Object(-1) {})
            ' The String array is cast by reference from index 0, so a Nothing there is returned
            ' as Nothing.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfileListAsync()
            ' This is the GetVariableProfileListAsync overload without arguments. It passes
            ' Nothing as user state.
            Me.GetVariableProfileListAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfileListAsync(ByVal userState As Object)
            ' This is the lazy creation of the GetVariableProfileList callback.
            If (Me.GetVariableProfileListOperationCompleted Is Nothing) Then
                Me.GetVariableProfileListOperationCompleted = AddressOf Me.OnGetVariableProfileListOperationCompleted
            End If
            ' The zero-length argument array matches the blocking call.
            Me.InvokeAsync("GetVariableProfileList", New Object(-1) {}, Me.GetVariableProfileListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler turns the untyped completion into GetVariableProfileListCompleted.
        ''' </summary>
        Private Sub OnGetVariableProfileListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableProfileListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the name array is at index 0 of Results.
                RaiseEvent GetVariableProfileListCompleted(Me, New GetVariableProfileListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UIPSTypes-IIPSVariableManager#GetVariableProfileListByType", RequestNamespace:="urn:UIPSTypes-IIPSVariableManager", ResponseNamespace:="urn:UIPSTypes-IIPSVariableManager")>  _
        Public Function GetVariableProfileListByType(ByVal VarProfileType As TIPSVarType) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            ' VarProfileType is written by enum member name, as in CreateVariableProfile.
            Dim results() As Object = Me.Invoke("GetVariableProfileListByType", New Object() {VarProfileType})
            ' The names of the profiles of the requested type come back as a String array at index
            ' 0.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfileListByTypeAsync(ByVal VarProfileType As TIPSVarType)
            ' This forwards the type with Nothing as user state.
            Me.GetVariableProfileListByTypeAsync(VarProfileType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVariableProfileListByTypeAsync(ByVal VarProfileType As TIPSVarType, ByVal userState As Object)
            ' The first GetVariableProfileListByTypeAsync call creates the delegate here.
            If (Me.GetVariableProfileListByTypeOperationCompleted Is Nothing) Then
                Me.GetVariableProfileListByTypeOperationCompleted = AddressOf Me.OnGetVariableProfileListByTypeOperationCompleted
            End If
            ' VarProfileType is the only parameter, serialized as in the blocking call.
            Me.InvokeAsync("GetVariableProfileListByType", New Object() {VarProfileType}, Me.GetVariableProfileListByTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the handler for GetVariableProfileListByType, and it raises
        ''' GetVariableProfileListByTypeCompleted.
        ''' </summary>
        Private Sub OnGetVariableProfileListByTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVariableProfileListByTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, the String array is at index 0 of Results.
                RaiseEvent GetVariableProfileListByTypeCompleted(Me, New GetVariableProfileListByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This forwards unchanged to the base class and cancels the pending call that was
            ' started with this userState. If that call's Completed event has a handler, the
            ' handler sees Cancelled as True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as local for the credential rules. The host must be the
        ''' name localhost, in any letter case, and the port must be 1024 or more. The constructor
        ''' passes the configured URL, and the Url setter passes the current base URL and the newly
        ''' assigned one.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL of Nothing counts as not local, and the check returns before the Uri
            ' constructor runs.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A missing URL gives False. In the constructor, that sends the object to the Else
                ' branch and marks its credential choice as fixed.
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException. That
            ' exception surfaces from this class's constructor or from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port, or the scheme's default when none is written. Examples:
            ' localhost with port 8080 gives True, while localhost with no port gives 80 under
            ' http and 443 under https, both False. The host is compared as text, so a loopback IP
            ' address gives False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions held, so the URL is treated as local.
                Return true
            End If
            ' Any other host, or localhost on a port below 1024, ends here.
            Return false
        End Function
    End Class
    
End Namespace

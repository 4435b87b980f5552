Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LicensingWS
    
    ''' <summary>
    ''' Proxy for the licensing SOAP service. Each web method appears as one blocking function, two
    ''' Async overloads, a private completion callback, a cached callback delegate and a public
    ''' Completed event. The other members only decide whether the current Windows credentials go
    ''' out with requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ApplicationSoap", [Namespace]:="http://licensing.example/")>  _
    Public Class Application
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these delegates stays Nothing until the first Async call of its operation, then
        ''' holds the callback for the life of the instance.
        ''' </summary>
        Private IsRegistered2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Written only by the userState overload of IsRegisteredAsync, which the shorter overload
        ''' reaches by forwarding. Nothing ever resets it, so after the first asynchronous
        ''' IsRegistered call it always points at OnIsRegisteredOperationCompleted on this instance.
        ''' </summary>
        Private IsRegisteredOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled on the first ActivateSimpleAsync call. Two threads that make that first call
        ''' together can each build a delegate. Both delegates target the same method on the same
        ''' object, so whichever assignment wins behaves the same.
        ''' </summary>
        Private ActivateSimpleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound to this instance, so Activate2 replies always reach this proxy's own
        ''' Activate2Completed handlers and never those of another Application object.
        ''' </summary>
        Private Activate2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ActivateAsync only. Activate and Activate2 are separate web methods with separate
        ''' callbacks, so a handler on one never sees the other's reply.
        ''' </summary>
        Private ActivateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Read only by GetNumberOfActivationsAsync. The blocking GetNumberOfActivations goes
        ''' through Invoke and never touches it, so in code that only makes blocking calls it stays
        ''' Nothing.
        ''' </summary>
        Private GetNumberOfActivationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every LicenseSpendAsync call after the first, including calls still pending.
        ''' What differs per call lives in the userState passed beside it, not in this delegate.
        ''' </summary>
        Private LicenseSpendOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Belongs to the CancelActivation web method. It has no link to CancelAsync, which aborts
        ''' a pending call of any operation by its userState.
        ''' </summary>
        Private CancelActivationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily bound by GetLatestVersionInfoAsync. The Enc variant of that operation keeps its
        ''' own field further down, so the two never share a callback.
        ''' </summary>
        Private GetLatestVersionInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reused when SendSMSAsync is called again before an earlier reply arrives. Both
        ''' completions then reach the same method.
        ''' </summary>
        Private SendSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' With one delegate per operation, each callback can raise exactly one event without
        ''' checking which operation finished.
        ''' </summary>
        Private SendFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the only route by which AddUpdateEventCompleted can be raised. If
        ''' AddUpdateEventAsync is never called, the event never fires, even with handlers attached.
        ''' </summary>
        Private AddUpdateEventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing until UpdateLastUsedTimestampAsync runs. That is harmless, because that
        ''' method is its only reader and creates it before use.
        ''' </summary>
        Private UpdateLastUsedTimestampOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound on first use to OnGetClientDetailsOperationCompleted. InvokeAsync receives it as
        ''' the callback to post once the GetClientDetails reply or failure is in.
        ''' </summary>
        Private GetClientDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only the reply path of IncrementUsageAsync goes through this delegate. The serial number
        ''' and the Integer count travel in the request array.
        ''' </summary>
        Private IncrementUsageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for GetTransactionResultsAsync. It is created once and then shared by
        ''' overlapping calls.
        ''' </summary>
        Private GetTransactionResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for CreateNewTransactionAsync. Its target is fixed at
        ''' OnCreateNewTransactionOperationCompleted, which is the only place
        ''' CreateNewTransactionCompleted is raised.
        ''' </summary>
        Private CreateNewTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Carries back only the GenerateSerialNumbers reply. The eleven request values go through
        ''' the InvokeAsync array, in the order of the blocking function's parameters.
        ''' </summary>
        Private GenerateSerialNumbersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for ChangeClientDetailsAsync. The Enc variant keeps a separate field, so each
        ''' operation has its own Completed event.
        ''' </summary>
        Private ChangeClientDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' For GetWSVersionAsync, which sends no values. This delegate and userState are the only
        ''' per-call data handed to InvokeAsync.
        ''' </summary>
        Private GetWSVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound on first use to OnGetMyIPAddressOperationCompleted. Like the other parameterless
        ''' calls, its requests carry nothing that would tell overlapping calls apart.
        ''' </summary>
        Private GetMyIPAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for GetDatabaseVersionAsync. Its only writer is the userState overload, which
        ''' the parameterless overload reaches by forwarding Nothing.
        ''' </summary>
        Private GetDatabaseVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First of the callbacks for the single-string operations. It serves IsRegisteredEncAsync
        ''' alone, while IsRegistered and IsRegistered2 keep their own fields and events.
        ''' </summary>
        Private IsRegisteredEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from IsRegistered2OperationCompleted, so IsRegistered2EncCompleted and
        ''' IsRegistered2Completed handlers never receive each other's replies.
        ''' </summary>
        Private IsRegistered2EncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for ActivateEncAsync, bound on first use. ActivateEncAsync is both its only
        ''' writer and its only reader.
        ''' </summary>
        Private ActivateEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for Activate2EncAsync. It is written once by the userState overload and read
        ''' by every later call.
        ''' </summary>
        Private Activate2EncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like CancelActivationOperationCompleted, this belongs to a web method and is unrelated
        ''' to CancelAsync.
        ''' </summary>
        Private CancelActivationEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for GetNumberOfActivationsEncAsync. The blocking counterpart of this
        ''' operation returns String rather than Integer.
        ''' </summary>
        Private GetNumberOfActivationsEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for GetLatestVersionInfoEncAsync. It is assigned before the first request is
        ''' queued, so a reply can never find it Nothing.
        ''' </summary>
        Private GetLatestVersionInfoEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClientDetailsEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for AddUpdateEventEncAsync. AddUpdateEventEncCompleted can be raised only
        ''' through it.
        ''' </summary>
        Private AddUpdateEventEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSMSEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendFeedbackEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for LicenseSpendEncAsync. It is separate from LicenseSpendOperationCompleted,
        ''' so each of the two operations raises only its own event.
        ''' </summary>
        Private LicenseSpendEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IncrementUsageEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTransactionResultsEncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateNewTransactionEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reply path for GenerateSerialNumbersEncAsync. Unlike the eleven-value
        ''' GenerateSerialNumbers request, its request array holds a single string.
        ''' </summary>
        Private GenerateSerialNumbersEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the callback caches. It serves ChangeClientDetailsEncAsync and is written only
        ''' by that method's userState overload.
        ''' </summary>
        Private ChangeClientDetailsEncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tracks whether UseDefaultCredentials is pinned. It is True after any caller assignment,
        ''' or when the constructor started with a non-local URL. It is False only while the
        ''' constructor's automatic choice for a local URL still stands.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' No overload takes a URL. Every instance starts from the application setting and can be
        ''' retargeted afterwards only through Url, which applies the credential rule.
        ''' </summary>
        Public Sub New()
            ' The base constructor has to run before the base Url and UseDefaultCredentials are
            ' read or written below.
            MyBase.New
            ' This assignment runs the shadowed Url setter below. At this point the explicit flag
            ' is still False.
            Me.Url = My.MySettings.Default.LicensingClient_LicensingWS_Application
            ' The credential decision is made once, here, from the URL in the application
            ' settings. Later URL changes are handled by the Url setter.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The configured endpoint is local, so the current Windows credentials are sent
                ' with every request until the URL moves to a non-local host or a caller sets this
                ' property.
                Me.UseDefaultCredentials = true
                ' This line is a reset, not a no-op. The UseDefaultCredentials assignment just
                ' above goes through the shadowed setter, which sets the flag to True. Without
                ' this line, the automatic switch-off in the Url setter would never run for a
                ' local starting URL.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL pins the flag to True even though no caller set
                ' anything. From then on, URL changes never alter UseDefaultCredentials, which
                ' keeps whatever value the base class holds.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Because this is Shadows, code that holds the object through a SoapHttpClientProtocol or
        ''' WebClientProtocol reference reaches the base property and skips the credential logic
        ''' above.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter adds nothing to the base value. The shadow exists for the setter's
                ' credential rule.
                Return MyBase.Url
            End Get
            Set
                ' Credentials are switched off here only when all three hold. The current URL is
                ' local, no caller has ever assigned UseDefaultCredentials, and the new URL is not
                ' local. For example, moving from localhost port 8080 to a remote host turns
                ' default credentials off. Moving from localhost 8080 to localhost 9090 leaves
                ' them on. Once any code has assigned UseDefaultCredentials, no URL change touches
                ' them again.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase rather than Me. Going through the shadowed property would
                    ' set the explicit flag and stop all later automatic changes. Writing the base
                    ' keeps the setting marked as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check, because the check has to read the
                ' old value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same Shadows rule applies: an assignment through a base-typed reference leaves the
        ''' explicit flag unchanged.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reads the base value directly. It reports the real setting whether the
                ' constructor, the Url setter or a caller chose it.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value changes at once, so the next request already uses it. The flag
                ' write below then freezes it against the Url setter.
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts, including one that repeats the current value. After it,
                ' the Url setter never changes credentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached to these events receive every completion of their operation. The
        ''' userState in the event args is the only way to tell concurrent calls apart.
        ''' </summary>
        Public Event IsRegistered2Completed As IsRegistered2CompletedEventHandler
        
        ''' <summary>
        ''' Raised only from OnIsRegisteredOperationCompleted. It fires for IsRegisteredAsync calls
        ''' and never for the blocking IsRegistered, which returns its result directly.
        ''' </summary>
        Public Event IsRegisteredCompleted As IsRegisteredCompletedEventHandler
        
        ''' <summary>
        ''' The callback checks for handlers when the reply is delivered, not when
        ''' ActivateSimpleAsync is called. A handler attached after the call starts but before it
        ''' completes still receives that reply.
        ''' </summary>
        Public Event ActivateSimpleCompleted As ActivateSimpleCompletedEventHandler
        
        ''' <summary>
        ''' Fires once per Activate2Async call while a handler is attached. Overlapping calls can
        ''' finish in any order, so the order of these events need not match the order of the calls.
        ''' </summary>
        Public Event Activate2Completed As Activate2CompletedEventHandler
        
        ''' <summary>
        ''' Raised for ActivateAsync completions only. Activate2Async completions go to
        ''' Activate2Completed instead.
        ''' </summary>
        Public Event ActivateCompleted As ActivateCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetNumberOfActivationsAsync completions. The Enc form of that operation
        ''' raises GetNumberOfActivationsEncCompleted instead.
        ''' </summary>
        Public Event GetNumberOfActivationsCompleted As GetNumberOfActivationsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for LicenseSpendAsync completions only. An exception thrown by a handler surfaces
        ''' from the posted callback on the delivering thread, not on the thread that started the
        ''' call.
        ''' </summary>
        Public Event LicenseSpendCompleted As LicenseSpendCompletedEventHandler
        
        ''' <summary>
        ''' Reports completion of the CancelActivation web method. A call aborted through
        ''' CancelAsync is reported on the event of its own operation, so it shows up here only if
        ''' it was a CancelActivation call.
        ''' </summary>
        Public Event CancelActivationCompleted As CancelActivationCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per GetLatestVersionInfoAsync call. GetLatestVersionInfoEnc calls have their
        ''' own event and never raise this one.
        ''' </summary>
        Public Event GetLatestVersionInfoCompleted As GetLatestVersionInfoCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SendSMSAsync completions only. The seven request values are not echoed in the
        ''' event args, so a handler that needs them must get them another way, for example through
        ''' userState.
        ''' </summary>
        Public Event SendSMSCompleted As SendSMSCompletedEventHandler
        
        ''' <summary>
        ''' Raised for SendFeedbackAsync completions only. As with SendSMSCompleted, the request
        ''' values are not part of the args.
        ''' </summary>
        Public Event SendFeedbackCompleted As SendFeedbackCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddUpdateEventAsync completions. The sender argument is always this proxy
        ''' instance, passed as Me.
        ''' </summary>
        Public Event AddUpdateEventCompleted As AddUpdateEventCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateLastUsedTimestampAsync completions only. Attaching a handler has no
        ''' effect on the blocking UpdateLastUsedTimestamp.
        ''' </summary>
        Public Event UpdateLastUsedTimestampCompleted As UpdateLastUsedTimestampCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetClientDetailsAsync completions. The Enc variant raises
        ''' GetClientDetailsEncCompleted.
        ''' </summary>
        Public Event GetClientDetailsCompleted As GetClientDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for IncrementUsageAsync completions. The NUsages value that was sent is not
        ''' available in the args.
        ''' </summary>
        Public Event IncrementUsageCompleted As IncrementUsageCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetTransactionResultsAsync completions. The iTransactionID argument is not
        ''' carried in the args, so userState is the place to keep it if a handler needs it.
        ''' </summary>
        Public Event GetTransactionResultsCompleted As GetTransactionResultsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for CreateNewTransactionAsync completions only, from
        ''' OnCreateNewTransactionOperationCompleted.
        ''' </summary>
        Public Event CreateNewTransactionCompleted As CreateNewTransactionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GenerateSerialNumbersAsync completions only. GenerateSerialNumbersEncAsync
        ''' raises GenerateSerialNumbersEncCompleted.
        ''' </summary>
        Public Event GenerateSerialNumbersCompleted As GenerateSerialNumbersCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ChangeClientDetailsAsync completions only.
        ''' </summary>
        Public Event ChangeClientDetailsCompleted As ChangeClientDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetWSVersionAsync completions. The request has no values, so repeated calls
        ''' differ only in userState and timing.
        ''' </summary>
        Public Event GetWSVersionCompleted As GetWSVersionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetMyIPAddressAsync completions only.
        ''' </summary>
        Public Event GetMyIPAddressCompleted As GetMyIPAddressCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetDatabaseVersionAsync completions only.
        ''' </summary>
        Public Event GetDatabaseVersionCompleted As GetDatabaseVersionCompletedEventHandler
        
        ''' <summary>
        ''' From here down, each event belongs to one single-string operation. It is raised only
        ''' from that operation's own completion callback.
        ''' </summary>
        Public Event IsRegisteredEncCompleted As IsRegisteredEncCompletedEventHandler
        
        ''' <summary>
        ''' Separate from IsRegistered2Completed. Subscribing to one does not deliver replies of the
        ''' other.
        ''' </summary>
        Public Event IsRegistered2EncCompleted As IsRegistered2EncCompletedEventHandler
        
        Public Event ActivateEncCompleted As ActivateEncCompletedEventHandler
        
        Public Event Activate2EncCompleted As Activate2EncCompletedEventHandler
        
        Public Event CancelActivationEncCompleted As CancelActivationEncCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetNumberOfActivationsEncAsync completions. Unlike GetNumberOfActivations,
        ''' the blocking form of this operation returns String.
        ''' </summary>
        Public Event GetNumberOfActivationsEncCompleted As GetNumberOfActivationsEncCompletedEventHandler
        
        Public Event GetLatestVersionInfoEncCompleted As GetLatestVersionInfoEncCompletedEventHandler
        
        Public Event GetClientDetailsEncCompleted As GetClientDetailsEncCompletedEventHandler
        
        Public Event AddUpdateEventEncCompleted As AddUpdateEventEncCompletedEventHandler
        
        Public Event SendSMSEncCompleted As SendSMSEncCompletedEventHandler
        
        Public Event SendFeedbackEncCompleted As SendFeedbackEncCompletedEventHandler
        
        Public Event LicenseSpendEncCompleted As LicenseSpendEncCompletedEventHandler
        
        Public Event IncrementUsageEncCompleted As IncrementUsageEncCompletedEventHandler
        
        Public Event GetTransactionResultsEncCompleted As GetTransactionResultsEncCompletedEventHandler
        
        Public Event CreateNewTransactionEncCompleted As CreateNewTransactionEncCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GenerateSerialNumbersEncAsync completions only, never for the eleven-value
        ''' GenerateSerialNumbersAsync.
        ''' </summary>
        Public Event GenerateSerialNumbersEncCompleted As GenerateSerialNumbersEncCompletedEventHandler
        
        ''' <summary>
        ''' Last of the events. It is raised for ChangeClientDetailsEncAsync completions only.
        ''' </summary>
        Public Event ChangeClientDetailsEncCompleted As ChangeClientDetailsEncCompletedEventHandler
        
        ''' <summary>
        ''' The action URI and the wrapped literal style have to match the service's contract. In
        ''' wrapped style each parameter name becomes the XML element name in the request. Renaming
        ''' a parameter of this method changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/IsRegistered2", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsRegistered2(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal sProductID As String) As String
            ' The element order of the array must follow the declared parameters. Invoke blocks
            ' until the reply arrives or the Timeout runs out. A SOAP fault surfaces as
            ' SoapException, and a transport failure or timeout as WebException.
            Dim results() As Object = Me.Invoke("IsRegistered2", New Object() {sSerialNumber, sHDDSerial, sProductID})
            ' Invoke returns the web method's return value as the first element of results.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Such a call can still be told apart in the event only by
        ''' its results.
        ''' </summary>
        Public Overloads Sub IsRegistered2Async(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal sProductID As String)
            ' The three values pass on in the same order. The four-argument overload does all the
            ' work, so the two overloads differ only in userState.
            Me.IsRegistered2Async(sSerialNumber, sHDDSerial, sProductID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event. It is also the key CancelAsync
        ''' uses to find this call.
        ''' </summary>
        Public Overloads Sub IsRegistered2Async(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal sProductID As String, ByVal userState As Object)
            ' The delegate is created on the first Async call and reused afterwards, so every
            ' later call shares the same callback instance.
            If (Me.IsRegistered2OperationCompleted Is Nothing) Then
                ' AddressOf builds a delegate tied to this instance. Two threads racing through
                ' the first call only create two equal delegates, so the unsynchronized check
                ' above is harmless.
                Me.IsRegistered2OperationCompleted = AddressOf Me.OnIsRegistered2OperationCompleted
            End If
            ' InvokeAsync posts the completion through the SynchronizationContext that was current
            ' when it was called. Started from a Windows Forms UI thread, the Completed handlers
            ' run on that UI thread.
            Me.InvokeAsync("IsRegistered2", New Object() {sSerialNumber, sHDDSerial, sProductID}, Me.IsRegistered2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each IsRegistered2Async call. A failed SOAP call does not make this
        ''' method throw, because the failure arrives as data inside arg.
        ''' </summary>
        Private Sub OnIsRegistered2OperationCompleted(ByVal arg As Object)
            ' IsRegistered2CompletedEvent is the hidden delegate field behind the event. It is
            ' Nothing while no handler is attached, and then the reply is dropped without raising
            ' anything.
            If (Not (Me.IsRegistered2CompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why this
                ' cast is made without a check.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on, not thrown. A handler must test them before
                ' it uses the result, since a failed or cancelled call still arrives here.
                RaiseEvent IsRegistered2Completed(Me, New IsRegistered2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends sSerialNumber then sHDDSerial, the same pair as IsRegistered2 without sProductID,
        ''' under its own action. The reply is read back as one String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/IsRegistered", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsRegistered(ByVal sSerialNumber As String, ByVal sHDDSerial As String) As String
            ' The first argument to Invoke must spell this function's name exactly. Invoke looks
            ' up the method of that name in this class to find its SOAP attribute and parameter
            ' list. Renaming either the function or the string alone breaks the call at run time,
            ' not at compile time.
            Dim results() As Object = Me.Invoke("IsRegistered", New Object() {sSerialNumber, sHDDSerial})
            ' Only results(0) is read because the operation declares no ByRef parameters. Any such
            ' parameters would follow the return value in the array.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsRegisteredAsync(ByVal sSerialNumber As String, ByVal sHDDSerial As String)
            Me.IsRegisteredAsync(sSerialNumber, sHDDSerial, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both request values are boxed into a new array when this runs. The request handed to
        ''' InvokeAsync does not change if the caller later reassigns its variables.
        ''' </summary>
        Public Overloads Sub IsRegisteredAsync(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal userState As Object)
            If (Me.IsRegisteredOperationCompleted Is Nothing) Then
                Me.IsRegisteredOperationCompleted = AddressOf Me.OnIsRegisteredOperationCompleted
            End If
            ' This method carries no SOAP attribute of its own. InvokeAsync uses the mapping of
            ' the blocking IsRegistered named in the first argument, so that function must stay
            ' even if only the asynchronous form is used.
            Me.InvokeAsync("IsRegistered", New Object() {sSerialNumber, sHDDSerial}, Me.IsRegisteredOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Target of IsRegisteredOperationCompleted. arg is the object the base class built for
        ''' this one call, carrying the reply array, any error, the cancelled flag and the caller's
        ''' userState.
        ''' </summary>
        Private Sub OnIsRegisteredOperationCompleted(ByVal arg As Object)
            ' As with every other callback, a reply arriving with no handler attached is discarded
            ' without an error.
            If (Not (Me.IsRegisteredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RaiseEvent already does nothing when no handler is attached. The If above also
                ' keeps an IsRegisteredCompletedEventArgs from being built for a reply nobody
                ' listens to.
                RaiseEvent IsRegisteredCompleted(Me, New IsRegisteredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six request elements, P1 to P6, go out in that order. Five are strings. P5 is a Boolean
        ''' written as an XML boolean, so it always has a value, and an unset P5 goes out as False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/ActivateSimple", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivateSimple(ByVal P1 As String, ByVal P2 As String, ByVal P3 As String, ByVal P4 As String, ByVal P5 As Boolean, ByVal P6 As String) As String
            ' P5 is boxed into the Object array beside the strings. Each position is written using
            ' the type declared on this function's parameter in that position.
            Dim results() As Object = Me.Invoke("ActivateSimple", New Object() {P1, P2, P3, P4, P5, P6})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ActivateSimpleAsync(ByVal P1 As String, ByVal P2 As String, ByVal P3 As String, ByVal P4 As String, ByVal P5 As Boolean, ByVal P6 As String)
            Me.ActivateSimpleAsync(P1, P2, P3, P4, P5, P6, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the seventh argument and is never sent to the service. It stays on the
        ''' client and comes back only in the event args.
        ''' </summary>
        Public Overloads Sub ActivateSimpleAsync(ByVal P1 As String, ByVal P2 As String, ByVal P3 As String, ByVal P4 As String, ByVal P5 As Boolean, ByVal P6 As String, ByVal userState As Object)
            If (Me.ActivateSimpleOperationCompleted Is Nothing) Then
                Me.ActivateSimpleOperationCompleted = AddressOf Me.OnActivateSimpleOperationCompleted
            End If
            ' Positions here are matched to the blocking ActivateSimple signature, so P1 to P6
            ' must keep this order. Swapping two string values would still compile and send, but
            ' under the wrong element names.
            Me.InvokeAsync("ActivateSimple", New Object() {P1, P2, P3, P4, P5, P6}, Me.ActivateSimpleOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateSimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied from invokeArgs unchanged.
                ' This method adds no reading of the reply.
                RaiseEvent ActivateSimpleCompleted(Me, New ActivateSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven elements go out: sSerialNumber, sHDDSerial, sProductID, ClientEmail, ClientName,
        ''' ForceNewClient and sActPsw. Compared with Activate, sProductID is inserted third, and
        ''' ClientEmail still comes before ClientName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/Activate2", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Activate2(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal sProductID As String, ByVal ClientEmail As String, ByVal ClientName As String, ByVal ForceNewClient As Boolean, ByVal sActPsw As String) As String
            ' ForceNewClient is the only value that is not a string and is written as an XML
            ' boolean. Each string goes out as a child element named after its parameter.
            Dim results() As Object = Me.Invoke("Activate2", New Object() {sSerialNumber, sHDDSerial, sProductID, ClientEmail, ClientName, ForceNewClient, sActPsw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Activate2Async(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal sProductID As String, ByVal ClientEmail As String, ByVal ClientName As String, ByVal ForceNewClient As Boolean, ByVal sActPsw As String)
            Me.Activate2Async(sSerialNumber, sHDDSerial, sProductID, ClientEmail, ClientName, ForceNewClient, sActPsw, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the seven blocking-call values plus userState. The method returns as soon as the
        ''' request is queued, so anything the handler needs must outlive this call.
        ''' </summary>
        Public Overloads Sub Activate2Async(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal sProductID As String, ByVal ClientEmail As String, ByVal ClientName As String, ByVal ForceNewClient As Boolean, ByVal sActPsw As String, ByVal userState As Object)
            If (Me.Activate2OperationCompleted Is Nothing) Then
                Me.Activate2OperationCompleted = AddressOf Me.OnActivate2OperationCompleted
            End If
            ' ClientEmail and ClientName are both strings, so swapping them in this array would
            ' compile and send without complaint. The order must match the blocking Activate2
            ' parameters.
            Me.InvokeAsync("Activate2", New Object() {sSerialNumber, sHDDSerial, sProductID, ClientEmail, ClientName, ForceNewClient, sActPsw}, Me.Activate2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each Activate2Async call, whatever the outcome.
        ''' </summary>
        Private Sub OnActivate2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Activate2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Activate2Completed(Me, New Activate2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six elements go out: sSerialNumber, sHDDSerial, ClientEmail, ClientName, ForceNewClient
        ''' and sActPsw. This is Activate2 without sProductID. It has its own action, so the two are
        ''' not interchangeable on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/Activate", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Activate(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal ClientEmail As String, ByVal ClientName As String, ByVal ForceNewClient As Boolean, ByVal sActPsw As String) As String
            ' ForceNewClient sits fifth here but sixth in Activate2, because Activate has no
            ' sProductID. Code that switches between the two calls must move it.
            Dim results() As Object = Me.Invoke("Activate", New Object() {sSerialNumber, sHDDSerial, ClientEmail, ClientName, ForceNewClient, sActPsw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ActivateAsync(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal ClientEmail As String, ByVal ClientName As String, ByVal ForceNewClient As Boolean, ByVal sActPsw As String)
            Me.ActivateAsync(sSerialNumber, sHDDSerial, ClientEmail, ClientName, ForceNewClient, sActPsw, Nothing)
        End Sub
        
        ''' <summary>
        ''' The only argument added to the request values is userState, which stays on the client.
        ''' </summary>
        Public Overloads Sub ActivateAsync(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal ClientEmail As String, ByVal ClientName As String, ByVal ForceNewClient As Boolean, ByVal sActPsw As String, ByVal userState As Object)
            If (Me.ActivateOperationCompleted Is Nothing) Then
                Me.ActivateOperationCompleted = AddressOf Me.OnActivateOperationCompleted
            End If
            ' The array mirrors the blocking Activate parameters position by position, because
            ' InvokeAsync names each element from that function's mapping.
            Me.InvokeAsync("Activate", New Object() {sSerialNumber, sHDDSerial, ClientEmail, ClientName, ForceNewClient, sActPsw}, Me.ActivateOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateCompleted(Me, New ActivateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single sSerialNumber element and expects an integer reply. This is the only
        ''' operation in the class whose blocking form returns something other than String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetNumberOfActivations", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNumberOfActivations(ByVal sSerialNumber As String) As Integer
            Dim results() As Object = Me.Invoke("GetNumberOfActivations", New Object() {sSerialNumber})
            ' The reply element is converted with CType. A reply that cannot convert to Integer
            ' throws InvalidCastException here, after the call has already reached the service.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState. The count then comes back only through
        ''' GetNumberOfActivationsCompleted, never as a return value.
        ''' </summary>
        Public Overloads Sub GetNumberOfActivationsAsync(ByVal sSerialNumber As String)
            Me.GetNumberOfActivationsAsync(sSerialNumber, Nothing)
        End Sub
        
        Public Overloads Sub GetNumberOfActivationsAsync(ByVal sSerialNumber As String, ByVal userState As Object)
            If (Me.GetNumberOfActivationsOperationCompleted Is Nothing) Then
                Me.GetNumberOfActivationsOperationCompleted = AddressOf Me.OnGetNumberOfActivationsOperationCompleted
            End If
            ' Like every Async call, this one returns at once. Faults and timeouts come back only
            ' through the Completed event's Error.
            Me.InvokeAsync("GetNumberOfActivations", New Object() {sSerialNumber}, Me.GetNumberOfActivationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNumberOfActivationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNumberOfActivationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This class applies no Integer conversion on this path. The raw results array
                ' goes to GetNumberOfActivationsCompletedEventArgs as received.
                RaiseEvent GetNumberOfActivationsCompleted(Me, New GetNumberOfActivationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three elements go out in this order: sSerialNumber, nSpend and sEventSource. nSpend is
        ''' an Integer written as an XML int, so 0 is still sent and a negative value goes out
        ''' unchanged, with no range check here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/LicenseSpend", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicenseSpend(ByVal sSerialNumber As String, ByVal nSpend As Integer, ByVal sEventSource As String) As String
            Dim results() As Object = Me.Invoke("LicenseSpend", New Object() {sSerialNumber, nSpend, sEventSource})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LicenseSpendAsync(ByVal sSerialNumber As String, ByVal nSpend As Integer, ByVal sEventSource As String)
            Me.LicenseSpendAsync(sSerialNumber, nSpend, sEventSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the service has acted on nSpend. A caller that needs to know whether the
        ''' spend was applied must wait for LicenseSpendCompleted.
        ''' </summary>
        Public Overloads Sub LicenseSpendAsync(ByVal sSerialNumber As String, ByVal nSpend As Integer, ByVal sEventSource As String, ByVal userState As Object)
            If (Me.LicenseSpendOperationCompleted Is Nothing) Then
                Me.LicenseSpendOperationCompleted = AddressOf Me.OnLicenseSpendOperationCompleted
            End If
            ' The value order must match the blocking LicenseSpend exactly. Moving nSpend would
            ' put values under the wrong elements.
            Me.InvokeAsync("LicenseSpend", New Object() {sSerialNumber, nSpend, sEventSource}, Me.LicenseSpendOperationCompleted, userState)
        End Sub
        
        Private Sub OnLicenseSpendOperationCompleted(ByVal arg As Object)
            If (Not (Me.LicenseSpendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LicenseSpendCompleted(Me, New LicenseSpendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends sSerialNumber then sHDDSerial, the same pair IsRegistered sends, but to the
        ''' CancelActivation action. It is an ordinary web method call and has no effect on pending
        ''' asynchronous calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/CancelActivation", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelActivation(ByVal sSerialNumber As String, ByVal sHDDSerial As String) As String
            Dim results() As Object = Me.Invoke("CancelActivation", New Object() {sSerialNumber, sHDDSerial})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CancelActivationAsync(ByVal sSerialNumber As String, ByVal sHDDSerial As String)
            Me.CancelActivationAsync(sSerialNumber, sHDDSerial, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a CancelActivation request. To abort a pending request instead, a caller uses
        ''' CancelAsync with that request's userState.
        ''' </summary>
        Public Overloads Sub CancelActivationAsync(ByVal sSerialNumber As String, ByVal sHDDSerial As String, ByVal userState As Object)
            If (Me.CancelActivationOperationCompleted Is Nothing) Then
                Me.CancelActivationOperationCompleted = AddressOf Me.OnCancelActivationOperationCompleted
            End If
            Me.InvokeAsync("CancelActivation", New Object() {sSerialNumber, sHDDSerial}, Me.CancelActivationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelActivationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelActivationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelActivationCompleted(Me, New CancelActivationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single sSerialNumber element. The String reply is handed to the caller as
        ''' received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetLatestVersionInfo", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLatestVersionInfo(ByVal sSerialNumber As String) As String
            Dim results() As Object = Me.Invoke("GetLatestVersionInfo", New Object() {sSerialNumber})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetLatestVersionInfoAsync(ByVal sSerialNumber As String)
            Me.GetLatestVersionInfoAsync(sSerialNumber, Nothing)
        End Sub
        
        Public Overloads Sub GetLatestVersionInfoAsync(ByVal sSerialNumber As String, ByVal userState As Object)
            If (Me.GetLatestVersionInfoOperationCompleted Is Nothing) Then
                Me.GetLatestVersionInfoOperationCompleted = AddressOf Me.OnGetLatestVersionInfoOperationCompleted
            End If
            ' Only the serial number is queued. The Enc form of this operation takes one
            ' caller-packed string instead.
            Me.InvokeAsync("GetLatestVersionInfo", New Object() {sSerialNumber}, Me.GetLatestVersionInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLatestVersionInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLatestVersionInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLatestVersionInfoCompleted(Me, New GetLatestVersionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven string elements go out in this order: sSerialNumber, sReturnEmail, sMessage,
        ''' sDestination, AuthID, AccountIdentifier and sEventSource. Because all are strings, a
        ''' misordered call compiles and sends values under the wrong names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/SendSMS", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMS(ByVal sSerialNumber As String, ByVal sReturnEmail As String, ByVal sMessage As String, ByVal sDestination As String, ByVal AuthID As String, ByVal AccountIdentifier As String, ByVal sEventSource As String) As String
            ' No value is converted, because every value is a String. The serializer writes each
            ' as element text and escapes XML-reserved characters.
            Dim results() As Object = Me.Invoke("SendSMS", New Object() {sSerialNumber, sReturnEmail, sMessage, sDestination, AuthID, AccountIdentifier, sEventSource})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendSMSAsync(ByVal sSerialNumber As String, ByVal sReturnEmail As String, ByVal sMessage As String, ByVal sDestination As String, ByVal AuthID As String, ByVal AccountIdentifier As String, ByVal sEventSource As String)
            Me.SendSMSAsync(sSerialNumber, sReturnEmail, sMessage, sDestination, AuthID, AccountIdentifier, sEventSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes eight arguments: the seven request values, then userState. It returns without
        ''' waiting for the reply.
        ''' </summary>
        Public Overloads Sub SendSMSAsync(ByVal sSerialNumber As String, ByVal sReturnEmail As String, ByVal sMessage As String, ByVal sDestination As String, ByVal AuthID As String, ByVal AccountIdentifier As String, ByVal sEventSource As String, ByVal userState As Object)
            If (Me.SendSMSOperationCompleted Is Nothing) Then
                Me.SendSMSOperationCompleted = AddressOf Me.OnSendSMSOperationCompleted
            End If
            ' The array must list the seven values in the blocking SendSMS order, because
            ' InvokeAsync names each position from that signature.
            Me.InvokeAsync("SendSMS", New Object() {sSerialNumber, sReturnEmail, sMessage, sDestination, AuthID, AccountIdentifier, sEventSource}, Me.SendSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSMSCompleted(Me, New SendSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five string elements go out: sSerialNumber, sReturnEmail, sSubject, sMessage and
        ''' sEventSource. As in SendSMS, sEventSource comes last and sReturnEmail second.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/SendFeedback", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendFeedback(ByVal sSerialNumber As String, ByVal sReturnEmail As String, ByVal sSubject As String, ByVal sMessage As String, ByVal sEventSource As String) As String
            Dim results() As Object = Me.Invoke("SendFeedback", New Object() {sSerialNumber, sReturnEmail, sSubject, sMessage, sEventSource})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendFeedbackAsync(ByVal sSerialNumber As String, ByVal sReturnEmail As String, ByVal sSubject As String, ByVal sMessage As String, ByVal sEventSource As String)
            Me.SendFeedbackAsync(sSerialNumber, sReturnEmail, sSubject, sMessage, sEventSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes six arguments: the five values plus userState. Nothing here waits for the reply.
        ''' </summary>
        Public Overloads Sub SendFeedbackAsync(ByVal sSerialNumber As String, ByVal sReturnEmail As String, ByVal sSubject As String, ByVal sMessage As String, ByVal sEventSource As String, ByVal userState As Object)
            If (Me.SendFeedbackOperationCompleted Is Nothing) Then
                Me.SendFeedbackOperationCompleted = AddressOf Me.OnSendFeedbackOperationCompleted
            End If
            ' Keeps the blocking SendFeedback order, with sSubject between sReturnEmail and
            ' sMessage.
            Me.InvokeAsync("SendFeedback", New Object() {sSerialNumber, sReturnEmail, sSubject, sMessage, sEventSource}, Me.SendFeedbackOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendFeedbackCompleted(Me, New SendFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string elements go out: sSerialNumber, sMessage and sEventSource. The reply is
        ''' read back as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/AddUpdateEvent", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUpdateEvent(ByVal sSerialNumber As String, ByVal sMessage As String, ByVal sEventSource As String) As String
            Dim results() As Object = Me.Invoke("AddUpdateEvent", New Object() {sSerialNumber, sMessage, sEventSource})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddUpdateEventAsync(ByVal sSerialNumber As String, ByVal sMessage As String, ByVal sEventSource As String)
            Me.AddUpdateEventAsync(sSerialNumber, sMessage, sEventSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same three values plus userState. The caller learns the outcome only through
        ''' AddUpdateEventCompleted.
        ''' </summary>
        Public Overloads Sub AddUpdateEventAsync(ByVal sSerialNumber As String, ByVal sMessage As String, ByVal sEventSource As String, ByVal userState As Object)
            If (Me.AddUpdateEventOperationCompleted Is Nothing) Then
                Me.AddUpdateEventOperationCompleted = AddressOf Me.OnAddUpdateEventOperationCompleted
            End If
            Me.InvokeAsync("AddUpdateEvent", New Object() {sSerialNumber, sMessage, sEventSource}, Me.AddUpdateEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddUpdateEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddUpdateEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddUpdateEventCompleted(Me, New AddUpdateEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only sSerialNumber. No time value goes out from this client, and the request
        ''' carries just the serial element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/UpdateLastUsedTimestamp", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateLastUsedTimestamp(ByVal sSerialNumber As String) As String
            Dim results() As Object = Me.Invoke("UpdateLastUsedTimestamp", New Object() {sSerialNumber})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UpdateLastUsedTimestampAsync(ByVal sSerialNumber As String)
            Me.UpdateLastUsedTimestampAsync(sSerialNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. A caller that never attaches UpdateLastUsedTimestampCompleted still
        ''' sends the request but never learns whether it failed.
        ''' </summary>
        Public Overloads Sub UpdateLastUsedTimestampAsync(ByVal sSerialNumber As String, ByVal userState As Object)
            If (Me.UpdateLastUsedTimestampOperationCompleted Is Nothing) Then
                Me.UpdateLastUsedTimestampOperationCompleted = AddressOf Me.OnUpdateLastUsedTimestampOperationCompleted
            End If
            Me.InvokeAsync("UpdateLastUsedTimestamp", New Object() {sSerialNumber}, Me.UpdateLastUsedTimestampOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateLastUsedTimestampOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateLastUsedTimestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateLastUsedTimestampCompleted(Me, New UpdateLastUsedTimestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single sSerialNumber element. The reply comes back as a single String, and any
        ''' structure inside it is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetClientDetails", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientDetails(ByVal sSerialNumber As String) As String
            Dim results() As Object = Me.Invoke("GetClientDetails", New Object() {sSerialNumber})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetClientDetailsAsync(ByVal sSerialNumber As String)
            Me.GetClientDetailsAsync(sSerialNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call builds a one-element array from sSerialNumber. A handler that needs that
        ''' serial number must get it from userState, because the event args do not carry the
        ''' request.
        ''' </summary>
        Public Overloads Sub GetClientDetailsAsync(ByVal sSerialNumber As String, ByVal userState As Object)
            If (Me.GetClientDetailsOperationCompleted Is Nothing) Then
                Me.GetClientDetailsOperationCompleted = AddressOf Me.OnGetClientDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetClientDetails", New Object() {sSerialNumber}, Me.GetClientDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetClientDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClientDetailsCompleted(Me, New GetClientDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two elements go out: sSerialNumber, then the Integer NUsages written as an XML int. A
        ''' count of 0 or a negative count is sent unchanged, because this method applies no limits.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/IncrementUsage", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncrementUsage(ByVal sSerialNumber As String, ByVal NUsages As Integer) As String
            Dim results() As Object = Me.Invoke("IncrementUsage", New Object() {sSerialNumber, NUsages})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IncrementUsageAsync(ByVal sSerialNumber As String, ByVal NUsages As Integer)
            Me.IncrementUsageAsync(sSerialNumber, NUsages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The count is fixed when this method runs. The Integer is boxed into the array, so later
        ''' changes to the caller's variable do not reach the queued request.
        ''' </summary>
        Public Overloads Sub IncrementUsageAsync(ByVal sSerialNumber As String, ByVal NUsages As Integer, ByVal userState As Object)
            If (Me.IncrementUsageOperationCompleted Is Nothing) Then
                Me.IncrementUsageOperationCompleted = AddressOf Me.OnIncrementUsageOperationCompleted
            End If
            Me.InvokeAsync("IncrementUsage", New Object() {sSerialNumber, NUsages}, Me.IncrementUsageOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncrementUsageOperationCompleted(ByVal arg As Object)
            If (Not (Me.IncrementUsageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncrementUsageCompleted(Me, New IncrementUsageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four elements go out: sIPAddress, sMachineName and sLogonName, then the Integer
        ''' iTransactionID last. This operation sends no serial number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetTransactionResults", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionResults(ByVal sIPAddress As String, ByVal sMachineName As String, ByVal sLogonName As String, ByVal iTransactionID As Integer) As String
            Dim results() As Object = Me.Invoke("GetTransactionResults", New Object() {sIPAddress, sMachineName, sLogonName, iTransactionID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTransactionResultsAsync(ByVal sIPAddress As String, ByVal sMachineName As String, ByVal sLogonName As String, ByVal iTransactionID As Integer)
            Me.GetTransactionResultsAsync(sIPAddress, sMachineName, sLogonName, iTransactionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is a fifth argument and is not sent. The four request values keep the blocking
        ''' order.
        ''' </summary>
        Public Overloads Sub GetTransactionResultsAsync(ByVal sIPAddress As String, ByVal sMachineName As String, ByVal sLogonName As String, ByVal iTransactionID As Integer, ByVal userState As Object)
            If (Me.GetTransactionResultsOperationCompleted Is Nothing) Then
                Me.GetTransactionResultsOperationCompleted = AddressOf Me.OnGetTransactionResultsOperationCompleted
            End If
            Me.InvokeAsync("GetTransactionResults", New Object() {sIPAddress, sMachineName, sLogonName, iTransactionID}, Me.GetTransactionResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionResultsCompleted(Me, New GetTransactionResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six string elements go out: sCurrentSerialNumber, sProductCode, sHDDSerial, sIPAddress,
        ''' sMachineName and sLogonName. The last three are the same strings, in the same order,
        ''' that GetTransactionResults sends first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/CreateNewTransaction", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateNewTransaction(ByVal sCurrentSerialNumber As String, ByVal sProductCode As String, ByVal sHDDSerial As String, ByVal sIPAddress As String, ByVal sMachineName As String, ByVal sLogonName As String) As String
            ' All six values are strings, so the compiler cannot catch a swapped pair such as
            ' sMachineName and sLogonName. Each element name comes from its position.
            Dim results() As Object = Me.Invoke("CreateNewTransaction", New Object() {sCurrentSerialNumber, sProductCode, sHDDSerial, sIPAddress, sMachineName, sLogonName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CreateNewTransactionAsync(ByVal sCurrentSerialNumber As String, ByVal sProductCode As String, ByVal sHDDSerial As String, ByVal sIPAddress As String, ByVal sMachineName As String, ByVal sLogonName As String)
            Me.CreateNewTransactionAsync(sCurrentSerialNumber, sProductCode, sHDDSerial, sIPAddress, sMachineName, sLogonName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes seven arguments. The last is userState, which never leaves the client.
        ''' </summary>
        Public Overloads Sub CreateNewTransactionAsync(ByVal sCurrentSerialNumber As String, ByVal sProductCode As String, ByVal sHDDSerial As String, ByVal sIPAddress As String, ByVal sMachineName As String, ByVal sLogonName As String, ByVal userState As Object)
            If (Me.CreateNewTransactionOperationCompleted Is Nothing) Then
                Me.CreateNewTransactionOperationCompleted = AddressOf Me.OnCreateNewTransactionOperationCompleted
            End If
            Me.InvokeAsync("CreateNewTransaction", New Object() {sCurrentSerialNumber, sProductCode, sHDDSerial, sIPAddress, sMachineName, sLogonName}, Me.CreateNewTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateNewTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateNewTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateNewTransactionCompleted(Me, New CreateNewTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The largest request in the class has eleven elements: nSerialCount, sProductID,
        ''' sPackageType, dtExp, nFeatures, sReseller, sSource, nMaxActivations,
        ''' sPackageAllocatedTo, nRelatedTransactionID and sIPAddress. Four are Integers, and dtExp
        ''' is a Date written as an XML dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GenerateSerialNumbers", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateSerialNumbers(ByVal nSerialCount As Integer, ByVal sProductID As String, ByVal sPackageType As String, ByVal dtExp As Date, ByVal nFeatures As Integer, ByVal sReseller As String, ByVal sSource As String, ByVal nMaxActivations As Integer, ByVal sPackageAllocatedTo As String, ByVal nRelatedTransactionID As Integer, ByVal sIPAddress As String) As String
            ' The Integer and Date arguments always carry a value. A Date left at its default is
            ' Date.MinValue and an Integer left at its default is 0. Both are sent as they are,
            ' because this method checks nothing.
            Dim results() As Object = Me.Invoke("GenerateSerialNumbers", New Object() {nSerialCount, sProductID, sPackageType, dtExp, nFeatures, sReseller, sSource, nMaxActivations, sPackageAllocatedTo, nRelatedTransactionID, sIPAddress})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all eleven values in the same order with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GenerateSerialNumbersAsync(ByVal nSerialCount As Integer, ByVal sProductID As String, ByVal sPackageType As String, ByVal dtExp As Date, ByVal nFeatures As Integer, ByVal sReseller As String, ByVal sSource As String, ByVal nMaxActivations As Integer, ByVal sPackageAllocatedTo As String, ByVal nRelatedTransactionID As Integer, ByVal sIPAddress As String)
            Me.GenerateSerialNumbersAsync(nSerialCount, sProductID, sPackageType, dtExp, nFeatures, sReseller, sSource, nMaxActivations, sPackageAllocatedTo, nRelatedTransactionID, sIPAddress, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes twelve arguments: the eleven request values, then userState.
        ''' </summary>
        Public Overloads Sub GenerateSerialNumbersAsync(ByVal nSerialCount As Integer, ByVal sProductID As String, ByVal sPackageType As String, ByVal dtExp As Date, ByVal nFeatures As Integer, ByVal sReseller As String, ByVal sSource As String, ByVal nMaxActivations As Integer, ByVal sPackageAllocatedTo As String, ByVal nRelatedTransactionID As Integer, ByVal sIPAddress As String, ByVal userState As Object)
            If (Me.GenerateSerialNumbersOperationCompleted Is Nothing) Then
                Me.GenerateSerialNumbersOperationCompleted = AddressOf Me.OnGenerateSerialNumbersOperationCompleted
            End If
            ' The eleven values must keep the blocking GenerateSerialNumbers order. nFeatures,
            ' nMaxActivations and nRelatedTransactionID are all Integers, so swapping any two of
            ' them compiles and sends wrong values without error.
            Me.InvokeAsync("GenerateSerialNumbers", New Object() {nSerialCount, sProductID, sPackageType, dtExp, nFeatures, sReseller, sSource, nMaxActivations, sPackageAllocatedTo, nRelatedTransactionID, sIPAddress}, Me.GenerateSerialNumbersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateSerialNumbersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateSerialNumbersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply is passed on unread. Whatever the service returns arrives as the raw
                ' results array in the event args.
                RaiseEvent GenerateSerialNumbersCompleted(Me, New GenerateSerialNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string elements go out: sSerialNumber, sClientName and sClientEmail. Name comes
        ''' before email here, while Activate and Activate2 send ClientEmail before ClientName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/ChangeClientDetails", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeClientDetails(ByVal sSerialNumber As String, ByVal sClientName As String, ByVal sClientEmail As String) As String
            Dim results() As Object = Me.Invoke("ChangeClientDetails", New Object() {sSerialNumber, sClientName, sClientEmail})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ChangeClientDetailsAsync(ByVal sSerialNumber As String, ByVal sClientName As String, ByVal sClientEmail As String)
            Me.ChangeClientDetailsAsync(sSerialNumber, sClientName, sClientEmail, Nothing)
        End Sub
        
        Public Overloads Sub ChangeClientDetailsAsync(ByVal sSerialNumber As String, ByVal sClientName As String, ByVal sClientEmail As String, ByVal userState As Object)
            If (Me.ChangeClientDetailsOperationCompleted Is Nothing) Then
                Me.ChangeClientDetailsOperationCompleted = AddressOf Me.OnChangeClientDetailsOperationCompleted
            End If
            ' The order matches the blocking ChangeClientDetails, with name second and email
            ' third. Both are strings, so a swap would not be caught.
            Me.InvokeAsync("ChangeClientDetails", New Object() {sSerialNumber, sClientName, sClientEmail}, Me.ChangeClientDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeClientDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangeClientDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangeClientDetailsCompleted(Me, New ChangeClientDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments. The wrapped request body is just the empty operation element, and
        ''' the reply is read as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetWSVersion", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWSVersion() As String
            ' New Object(-1) {} is a zero-length array, so the request carries no parameters.
            Dim results() As Object = Me.Invoke("GetWSVersion", New Object(-1) {})
            ' A parameterless call still makes a full SOAP round trip, so it can fail with the
            ' same exceptions as any other blocking call.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the request with no values and no userState, so the event args carry Nothing as
        ''' UserState.
        ''' </summary>
        Public Overloads Sub GetWSVersionAsync()
            Me.GetWSVersionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only argument, and it is not sent.
        ''' </summary>
        Public Overloads Sub GetWSVersionAsync(ByVal userState As Object)
            If (Me.GetWSVersionOperationCompleted Is Nothing) Then
                Me.GetWSVersionOperationCompleted = AddressOf Me.OnGetWSVersionOperationCompleted
            End If
            ' Passing the same zero-length array shape as the blocking call keeps the two requests
            ' identical.
            Me.InvokeAsync("GetWSVersion", New Object(-1) {}, Me.GetWSVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWSVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetWSVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetWSVersionCompleted(Me, New GetWSVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments. The result comes from the service, and nothing in this class
        ''' inspects the local machine.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetMyIPAddress", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMyIPAddress() As String
            ' The returned string is whatever the service sends back. This class neither parses
            ' nor checks it.
            Dim results() As Object = Me.Invoke("GetMyIPAddress", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetMyIPAddressAsync()
            Me.GetMyIPAddressAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetMyIPAddressAsync(ByVal userState As Object)
            If (Me.GetMyIPAddressOperationCompleted Is Nothing) Then
                Me.GetMyIPAddressOperationCompleted = AddressOf Me.OnGetMyIPAddressOperationCompleted
            End If
            ' The array is empty because the blocking GetMyIPAddress, whose mapping InvokeAsync
            ' uses, declares no parameters.
            Me.InvokeAsync("GetMyIPAddress", New Object(-1) {}, Me.GetMyIPAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMyIPAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMyIPAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMyIPAddressCompleted(Me, New GetMyIPAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the third parameterless operation, alongside GetWSVersion and GetMyIPAddress.
        ''' None of them carries values, so on the wire they differ only by action and element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetDatabaseVersion", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDatabaseVersion() As String
            Dim results() As Object = Me.Invoke("GetDatabaseVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetDatabaseVersionAsync()
            Me.GetDatabaseVersionAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetDatabaseVersionAsync(ByVal userState As Object)
            If (Me.GetDatabaseVersionOperationCompleted Is Nothing) Then
                Me.GetDatabaseVersionOperationCompleted = AddressOf Me.OnGetDatabaseVersionOperationCompleted
            End If
            ' Uses the action of the blocking GetDatabaseVersion, which is found through the name
            ' in the first argument.
            Me.InvokeAsync("GetDatabaseVersion", New Object(-1) {}, Me.GetDatabaseVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDatabaseVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDatabaseVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDatabaseVersionCompleted(Me, New GetDatabaseVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single sParameters element as text. Unlike IsRegistered and IsRegistered2, this
        ''' class knows none of the individual fields, so nothing here checks how many the caller
        ''' packed or in what order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/IsRegisteredEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsRegisteredEnc(ByVal sParameters As String) As String
            ' The name here must be IsRegisteredEnc exactly. IsRegistered would select the
            ' two-parameter mapping of the other operation.
            Dim results() As Object = Me.Invoke("IsRegisteredEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsRegisteredEncAsync(ByVal sParameters As String)
            Me.IsRegisteredEncAsync(sParameters, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes only the packed string and userState. The reply arrives through
        ''' IsRegisteredEncCompleted.
        ''' </summary>
        Public Overloads Sub IsRegisteredEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.IsRegisteredEncOperationCompleted Is Nothing) Then
                Me.IsRegisteredEncOperationCompleted = AddressOf Me.OnIsRegisteredEncOperationCompleted
            End If
            Me.InvokeAsync("IsRegisteredEnc", New Object() {sParameters}, Me.IsRegisteredEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsRegisteredEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsRegisteredEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsRegisteredEncCompleted(Me, New IsRegisteredEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same single-string shape as IsRegisteredEnc but a separate action. The two
        ''' differ on the wire by action and element name, not by the content of sParameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/IsRegistered2Enc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsRegistered2Enc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("IsRegistered2Enc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsRegistered2EncAsync(ByVal sParameters As String)
            Me.IsRegistered2EncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub IsRegistered2EncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.IsRegistered2EncOperationCompleted Is Nothing) Then
                Me.IsRegistered2EncOperationCompleted = AddressOf Me.OnIsRegistered2EncOperationCompleted
            End If
            ' The one-element array matches the single String parameter of the blocking
            ' IsRegistered2Enc.
            Me.InvokeAsync("IsRegistered2Enc", New Object() {sParameters}, Me.IsRegistered2EncOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsRegistered2EncOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsRegistered2EncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsRegistered2EncCompleted(Me, New IsRegistered2EncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One string replaces the six typed values of Activate. Nothing inside it is typed or
        ''' converted by this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/ActivateEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivateEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("ActivateEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ActivateEncAsync(ByVal sParameters As String)
            Me.ActivateEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub ActivateEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.ActivateEncOperationCompleted Is Nothing) Then
                Me.ActivateEncOperationCompleted = AddressOf Me.OnActivateEncOperationCompleted
            End If
            ' Like every Enc call, this queues one string element named sParameters, whatever the
            ' caller put inside it.
            Me.InvokeAsync("ActivateEnc", New Object() {sParameters}, Me.ActivateEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateEncCompleted(Me, New ActivateEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of Activate2. The reply is a String, as it is for the typed
        ''' Activate2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/Activate2Enc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Activate2Enc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("Activate2Enc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Activate2EncAsync(ByVal sParameters As String)
            Me.Activate2EncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub Activate2EncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.Activate2EncOperationCompleted Is Nothing) Then
                Me.Activate2EncOperationCompleted = AddressOf Me.OnActivate2EncOperationCompleted
            End If
            ' The array holds exactly one element, matching the blocking Activate2Enc signature
            ' that InvokeAsync maps against.
            Me.InvokeAsync("Activate2Enc", New Object() {sParameters}, Me.Activate2EncOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivate2EncOperationCompleted(ByVal arg As Object)
            If (Not (Me.Activate2EncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Activate2EncCompleted(Me, New Activate2EncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of CancelActivation. Like its typed counterpart, it is an ordinary
        ''' web method and does not abort pending calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/CancelActivationEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelActivationEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("CancelActivationEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CancelActivationEncAsync(ByVal sParameters As String)
            Me.CancelActivationEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub CancelActivationEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.CancelActivationEncOperationCompleted Is Nothing) Then
                Me.CancelActivationEncOperationCompleted = AddressOf Me.OnCancelActivationEncOperationCompleted
            End If
            ' Starts the CancelActivationEnc web method. Pending requests are aborted only through
            ' CancelAsync.
            Me.InvokeAsync("CancelActivationEnc", New Object() {sParameters}, Me.CancelActivationEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelActivationEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelActivationEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelActivationEncCompleted(Me, New CancelActivationEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetNumberOfActivationsEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNumberOfActivationsEnc(ByVal sParameters As String) As String
            ' This returns String, not Integer like GetNumberOfActivations, so callers must parse
            ' the reply themselves.
            Dim results() As Object = Me.Invoke("GetNumberOfActivationsEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetNumberOfActivationsEncAsync(ByVal sParameters As String)
            Me.GetNumberOfActivationsEncAsync(sParameters, Nothing)
        End Sub
        
        ''' <summary>
        ''' On this path too, no number is parsed. The raw results array goes to
        ''' GetNumberOfActivationsEncCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetNumberOfActivationsEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.GetNumberOfActivationsEncOperationCompleted Is Nothing) Then
                Me.GetNumberOfActivationsEncOperationCompleted = AddressOf Me.OnGetNumberOfActivationsEncOperationCompleted
            End If
            Me.InvokeAsync("GetNumberOfActivationsEnc", New Object() {sParameters}, Me.GetNumberOfActivationsEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetNumberOfActivationsEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetNumberOfActivationsEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetNumberOfActivationsEncCompleted(Me, New GetNumberOfActivationsEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The typed GetLatestVersionInfo sends only sSerialNumber, while this form sends whatever
        ''' string the caller packed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetLatestVersionInfoEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLatestVersionInfoEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("GetLatestVersionInfoEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetLatestVersionInfoEncAsync(ByVal sParameters As String)
            Me.GetLatestVersionInfoEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub GetLatestVersionInfoEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.GetLatestVersionInfoEncOperationCompleted Is Nothing) Then
                Me.GetLatestVersionInfoEncOperationCompleted = AddressOf Me.OnGetLatestVersionInfoEncOperationCompleted
            End If
            ' The reply reaches GetLatestVersionInfoEncCompleted, never
            ' GetLatestVersionInfoCompleted.
            Me.InvokeAsync("GetLatestVersionInfoEnc", New Object() {sParameters}, Me.GetLatestVersionInfoEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLatestVersionInfoEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLatestVersionInfoEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLatestVersionInfoEncCompleted(Me, New GetLatestVersionInfoEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of GetClientDetails. Both forms return the reply as one unparsed
        ''' String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetClientDetailsEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientDetailsEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("GetClientDetailsEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetClientDetailsEncAsync(ByVal sParameters As String)
            Me.GetClientDetailsEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub GetClientDetailsEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.GetClientDetailsEncOperationCompleted Is Nothing) Then
                Me.GetClientDetailsEncOperationCompleted = AddressOf Me.OnGetClientDetailsEncOperationCompleted
            End If
            ' Queues the one packed string. The caller must keep any fields it needs when the
            ' reply arrives, for example in userState.
            Me.InvokeAsync("GetClientDetailsEnc", New Object() {sParameters}, Me.GetClientDetailsEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientDetailsEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetClientDetailsEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClientDetailsEncCompleted(Me, New GetClientDetailsEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of AddUpdateEvent. The three typed strings of that operation are not
        ''' declared here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/AddUpdateEventEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUpdateEventEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("AddUpdateEventEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddUpdateEventEncAsync(ByVal sParameters As String)
            Me.AddUpdateEventEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub AddUpdateEventEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.AddUpdateEventEncOperationCompleted Is Nothing) Then
                Me.AddUpdateEventEncOperationCompleted = AddressOf Me.OnAddUpdateEventEncOperationCompleted
            End If
            ' Returns at once. The outcome is seen only through AddUpdateEventEncCompleted.
            Me.InvokeAsync("AddUpdateEventEnc", New Object() {sParameters}, Me.AddUpdateEventEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddUpdateEventEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddUpdateEventEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddUpdateEventEncCompleted(Me, New AddUpdateEventEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SendSMS takes seven named strings, while this takes one. The element name on the wire is
        ''' sParameters whatever the caller put inside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/SendSMSEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMSEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("SendSMSEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendSMSEncAsync(ByVal sParameters As String)
            Me.SendSMSEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub SendSMSEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.SendSMSEncOperationCompleted Is Nothing) Then
                Me.SendSMSEncOperationCompleted = AddressOf Me.OnSendSMSEncOperationCompleted
            End If
            ' The one-element array follows the blocking SendSMSEnc signature.
            Me.InvokeAsync("SendSMSEnc", New Object() {sParameters}, Me.SendSMSEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendSMSEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSMSEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSMSEncCompleted(Me, New SendSMSEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of SendFeedback. Its action differs from that of SendFeedback, so the
        ''' two cannot stand in for each other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/SendFeedbackEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendFeedbackEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("SendFeedbackEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendFeedbackEncAsync(ByVal sParameters As String)
            Me.SendFeedbackEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub SendFeedbackEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.SendFeedbackEncOperationCompleted Is Nothing) Then
                Me.SendFeedbackEncOperationCompleted = AddressOf Me.OnSendFeedbackEncOperationCompleted
            End If
            ' Queues only sParameters. userState stays on the client.
            Me.InvokeAsync("SendFeedbackEnc", New Object() {sParameters}, Me.SendFeedbackEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendFeedbackEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendFeedbackEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendFeedbackEncCompleted(Me, New SendFeedbackEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike LicenseSpend, this form declares no Integer, so no count is written as an XML
        ''' int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/LicenseSpendEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LicenseSpendEnc(ByVal sParameters As String) As String
            ' Like the other Enc calls, this forwards one opaque string. The caller owns the
            ' format, not this proxy.
            Dim results() As Object = Me.Invoke("LicenseSpendEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LicenseSpendEncAsync(ByVal sParameters As String)
            Me.LicenseSpendEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub LicenseSpendEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.LicenseSpendEncOperationCompleted Is Nothing) Then
                Me.LicenseSpendEncOperationCompleted = AddressOf Me.OnLicenseSpendEncOperationCompleted
            End If
            ' The array holds only sParameters. Nothing numeric is boxed on this path.
            Me.InvokeAsync("LicenseSpendEnc", New Object() {sParameters}, Me.LicenseSpendEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnLicenseSpendEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.LicenseSpendEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LicenseSpendEncCompleted(Me, New LicenseSpendEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of IncrementUsage. It declares no Integer NUsages, so the count, if
        ''' any, is part of whatever the caller packed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/IncrementUsageEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncrementUsageEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("IncrementUsageEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IncrementUsageEncAsync(ByVal sParameters As String)
            Me.IncrementUsageEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub IncrementUsageEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.IncrementUsageEncOperationCompleted Is Nothing) Then
                Me.IncrementUsageEncOperationCompleted = AddressOf Me.OnIncrementUsageEncOperationCompleted
            End If
            ' Queues the packed string. The reply is raised on IncrementUsageEncCompleted.
            Me.InvokeAsync("IncrementUsageEnc", New Object() {sParameters}, Me.IncrementUsageEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncrementUsageEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.IncrementUsageEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncrementUsageEncCompleted(Me, New IncrementUsageEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of GetTransactionResults. Its action differs, and it declares no
        ''' Integer iTransactionID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GetTransactionResultsEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionResultsEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("GetTransactionResultsEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTransactionResultsEncAsync(ByVal sParameters As String)
            Me.GetTransactionResultsEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub GetTransactionResultsEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.GetTransactionResultsEncOperationCompleted Is Nothing) Then
                Me.GetTransactionResultsEncOperationCompleted = AddressOf Me.OnGetTransactionResultsEncOperationCompleted
            End If
            ' Only the packed string goes out. Overlapping calls are separated by userState.
            Me.InvokeAsync("GetTransactionResultsEnc", New Object() {sParameters}, Me.GetTransactionResultsEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionResultsEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionResultsEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionResultsEncCompleted(Me, New GetTransactionResultsEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of CreateNewTransaction, replacing its six typed strings with one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/CreateNewTransactionEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateNewTransactionEnc(ByVal sParameters As String) As String
            Dim results() As Object = Me.Invoke("CreateNewTransactionEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CreateNewTransactionEncAsync(ByVal sParameters As String)
            Me.CreateNewTransactionEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub CreateNewTransactionEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.CreateNewTransactionEncOperationCompleted Is Nothing) Then
                Me.CreateNewTransactionEncOperationCompleted = AddressOf Me.OnCreateNewTransactionEncOperationCompleted
            End If
            ' The array has one element, matching the blocking CreateNewTransactionEnc signature.
            Me.InvokeAsync("CreateNewTransactionEnc", New Object() {sParameters}, Me.CreateNewTransactionEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateNewTransactionEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateNewTransactionEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateNewTransactionEncCompleted(Me, New CreateNewTransactionEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Declares one String where GenerateSerialNumbers declares eleven typed values. The action
        ''' differs too, so the two forms cannot be mixed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/GenerateSerialNumbersEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateSerialNumbersEnc(ByVal sParameters As String) As String
            ' The serial number request of GenerateSerialNumbers collapses into one string here.
            ' The date and counts are not typed or checked by this method.
            Dim results() As Object = Me.Invoke("GenerateSerialNumbersEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateSerialNumbersEncAsync(ByVal sParameters As String)
            Me.GenerateSerialNumbersEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub GenerateSerialNumbersEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.GenerateSerialNumbersEncOperationCompleted Is Nothing) Then
                Me.GenerateSerialNumbersEncOperationCompleted = AddressOf Me.OnGenerateSerialNumbersEncOperationCompleted
            End If
            ' Queues a single string. None of the Integer or Date values of the typed form are
            ' serialized on this path.
            Me.InvokeAsync("GenerateSerialNumbersEnc", New Object() {sParameters}, Me.GenerateSerialNumbersEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateSerialNumbersEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateSerialNumbersEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateSerialNumbersEncCompleted(Me, New GenerateSerialNumbersEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string form of ChangeClientDetails, with its own action and its own Completed
        ''' event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://licensing.example/ChangeClientDetailsEnc", RequestNamespace:="http://licensing.example/", ResponseNamespace:="http://licensing.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeClientDetailsEnc(ByVal sParameters As String) As String
            ' This forwards one opaque string. The name-before-email order of ChangeClientDetails
            ' does not apply, because the caller packs the fields itself.
            Dim results() As Object = Me.Invoke("ChangeClientDetailsEnc", New Object() {sParameters})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ChangeClientDetailsEncAsync(ByVal sParameters As String)
            Me.ChangeClientDetailsEncAsync(sParameters, Nothing)
        End Sub
        
        Public Overloads Sub ChangeClientDetailsEncAsync(ByVal sParameters As String, ByVal userState As Object)
            If (Me.ChangeClientDetailsEncOperationCompleted Is Nothing) Then
                Me.ChangeClientDetailsEncOperationCompleted = AddressOf Me.OnChangeClientDetailsEncOperationCompleted
            End If
            ' The one packed string and userState are all that this call hands to InvokeAsync.
            Me.InvokeAsync("ChangeClientDetailsEnc", New Object() {sParameters}, Me.ChangeClientDetailsEncOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeClientDetailsEncOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangeClientDetailsEncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The last completion callback. Like the others, it passes the raw results array,
                ' error, cancelled flag and userState on unchanged.
                RaiseEvent ChangeClientDetailsEncCompleted(Me, New ChangeClientDetailsEncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call that was started with this same userState object. Its
        ''' completion event still fires, with Cancelled set. Calls started through the overloads
        ''' that pass Nothing cannot be singled out this way. As with Url, a base-typed reference
        ''' reaches the base method directly.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Re-declared as Public so that code outside the class can reach CancelAsync, which
            ' the base class does not expose publicly. Nothing is added to the base call.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' "Local" here means the host is literally localhost, compared without case, on a port of
        ''' 1024 or above. Localhost on port 8080 is local. Localhost with no port uses 80 and is
        ''' not local. A loopback IP literal on port 8080 is not local, because only the host name
        ''' is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and String.Empty return False before any parsing, so an unset URL never
            ' turns credentials on.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A False here sends the constructor down its Else branch, which pins the flag. It
                ' also stops the Url setter from treating an unset old URL as local.
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed string. That
            ' exception escapes from the constructor and from the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Default ports (80 for http, 443 for https) are below 1024, so a localhost URL
            ' without an explicit high port does not count as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Boundary example: localhost on port 1024 reaches this line. Localhost on port
                ' 1023 does not, and neither does localhost over https on its default port 443.
                Return true
            End If
            ' Any other host ends here, including the machine's own name. A False for the new URL
            ' is one of the three conditions the Url setter needs before it turns credentials off.
            Return false
        End Function
    End Class
    
End Namespace

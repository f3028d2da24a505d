Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BkdWebSrv
    
    ''' <summary>
    ''' The binding name and namespace must match the service description. Every call below uses RPC
    ''' encoding with request and response in namespace urn:evneLin. DebuggerStepThrough makes
    ''' the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="evneLinBinding", [Namespace]:="urn:evneLin")>  _
    Public Class evneLin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached completion delegate per operation. Each stays Nothing until that operation is
        ''' first called asynchronously.
        ''' </summary>
        Private searchnameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback that RwDikAsync passes to InvokeAsync. Only RwDikAsync reads or
        ''' writes it, so a value of Nothing just means no RwDik call has yet been started
        ''' asynchronously on this instance.
        ''' </summary>
        Private RwDikOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RwLatAsync. It is bound to this proxy instance, so RwLat completions are
        ''' raised as events of the same object that started the call.
        ''' </summary>
        Private RwLatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EksekusiKonfAsync. That operation sends two arguments, but the callback
        ''' only forwards the completion and never sees them.
        ''' </summary>
        Private EksekusiKonfOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for carikartuAsync. One delegate can serve every call because the per-call
        ''' state travels in InvokeAsync's userState, not in the delegate.
        ''' </summary>
        Private carikartuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RekapDikAsync. Once created it stays in place for the lifetime of the
        ''' proxy.
        ''' </summary>
        Private RekapDikOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RekapLatAsync. Each operation keeps its own field, so a completion is
        ''' always routed to its own typed event, here RekapLatCompleted.
        ''' </summary>
        Private RekapLatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RekapSkorAsync, which leads to OnRekapSkorOperationCompleted and then to
        ''' the RekapSkorCompleted event.
        ''' </summary>
        Private RekapSkorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RumpunDikAsync. The field is private, so callers only see its effect
        ''' through the RumpunDikCompleted event.
        ''' </summary>
        Private RumpunDikOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for UnitorAsync, filled on the first UnitorAsync call.
        ''' </summary>
        Private UnitorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for OtoritasAsync. It is created lazily, so a proxy used only through the
        ''' synchronous methods never allocates any of these delegates.
        ''' </summary>
        Private OtoritasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MenuAsync, which leads to the MenuCompleted event.
        ''' </summary>
        Private MenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for PenggunaAsync, the last of the operations that share the #searching
        ''' SOAPAction.
        ''' </summary>
        Private PenggunaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for tabelpnsAsync, the first of the operations sent with the #PNS SOAPAction.
        ''' </summary>
        Private tabelpnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for rwJabatanAsync, reused by each later rwJabatanAsync call on this proxy.
        ''' </summary>
        Private rwJabatanOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for rwPangkatAsync, reused by each later rwPangkatAsync call on this proxy.
        ''' </summary>
        Private rwPangkatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for istriAsync. It routes completions to OnistriOperationCompleted.
        ''' </summary>
        Private istriOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for anakAsync. It routes completions to OnanakOperationCompleted.
        ''' </summary>
        Private anakOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ortuAsync. It routes completions to OnortuOperationCompleted.
        ''' </summary>
        Private ortuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for UserAsync. The name follows the operation User and is unrelated to the
        ''' userState parameter that the async methods take.
        ''' </summary>
        Private UserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DukPnsAsync. DukPns is declared among the #SKP operations but is sent with
        ''' the #PNS SOAPAction.
        ''' </summary>
        Private DukPnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SkpTabelAsync, the first of the Skp-prefixed operations that share the #SKP
        ''' SOAPAction.
        ''' </summary>
        Private SkpTabelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SkpKontrakAsync.
        ''' </summary>
        Private SkpKontrakOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SkpKontrakDetilAsync. It is separate from the SkpKontrak field, so the two
        ''' operations complete through different events even when both are pending.
        ''' </summary>
        Private SkpKontrakDetilOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SkpTugasAsync.
        ''' </summary>
        Private SkpTugasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SkpPrilakuAsync.
        ''' </summary>
        Private SkpPrilakuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for SkpTgsTamAsync.
        ''' </summary>
        Private SkpTgsTamOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for UniversitasAsync. Universitas is also sent with the #SKP SOAPAction.
        ''' </summary>
        Private UniversitasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for IzinBelajarAsync, the only operation in this class sent with the #SIDAK
        ''' SOAPAction.
        ''' </summary>
        Private IzinBelajarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RefJabStrAsync, one of the #PNS operations.
        ''' </summary>
        Private RefJabStrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RefGolruAsync, one of the #PNS operations.
        ''' </summary>
        Private RefGolruOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RefEselonAsync, the last of the #PNS operations.
        ''' </summary>
        Private RefEselonOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for pnsLP2PAsync, the first of the three operations sent with the #LP2P
        ''' SOAPAction.
        ''' </summary>
        Private pnsLP2POperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EmpatPuluhAsync, an #LP2P operation.
        ''' </summary>
        Private EmpatPuluhOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for EnamLimaAsync, the last #LP2P operation and the last of these cached
        ''' callbacks.
        ''' </summary>
        Private EnamLimaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the constructor found a
        ''' non-local endpoint. While it is False, the Url setter may switch default credentials
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' Visual Basic requires the base constructor call as the first statement, so it runs
            ' before the setting is read. If the base address is still empty when the shadowed Url
            ' setter runs next, the setter's check on the old address returns False and only the
            ' assignment takes place.
            MyBase.New
            ' The endpoint comes from application settings. Pointing the client at another server
            ' means changing that setting or assigning Url after construction.
            Me.Url = My.MySettings.Default.SIPINTER_BkdWebSrv_evneLin
            ' Default credentials are switched on automatically only for a localhost address on
            ' port 1024 or above. Any other address leaves them off and records the state as
            ' explicit, so the Url setter never touches them later.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The shadowed UseDefaultCredentials setter just above marks the choice as made by
                ' the caller, so the flag is cleared again afterwards. That way a later move of
                ' Url away from this local address can turn the credentials back off. Swapping
                ' these two lines would keep default credentials on for every later remote
                ' endpoint.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote or low-port address the flag is set directly rather than through
                ' the property, so UseDefaultCredentials keeps the base class's starting value.
                ' Moving Url to a localhost address later does not switch credentials on either,
                ' because the Url setter only ever turns them off.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows so that changing the address can also reset credentials that were turned on
        ''' automatically. Code that reaches this proxy through a base-class reference calls the
        ''' base property and skips that step.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter adds nothing; the shadow exists only for the behaviour on assignment.
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the explicit-choice flag stays False. Going
                    ' through the shadowed property would mark the change as made by the caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment comes after the credential check because that check reads the old
                ' address from MyBase.Url. Assigning first would make the check compare the new
                ' address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows so that the explicit-choice flag is recorded. Assignments through a base-class
        ''' reference bypass the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value, whether it was set by the caller, by the constructor, or
                ' left at its default.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is written before the flag. The only code that clears the flag
                ' again is the constructor, right after its own automatic assignment.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the value already in place, counts as an explicit
                ' choice. After it the Url setter never changes the credentials again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event searchnameCompleted As searchnameCompletedEventHandler
        
        '''<remarks/>
        Public Event RwDikCompleted As RwDikCompletedEventHandler
        
        '''<remarks/>
        Public Event RwLatCompleted As RwLatCompletedEventHandler
        
        '''<remarks/>
        Public Event EksekusiKonfCompleted As EksekusiKonfCompletedEventHandler
        
        '''<remarks/>
        Public Event carikartuCompleted As carikartuCompletedEventHandler
        
        '''<remarks/>
        Public Event RekapDikCompleted As RekapDikCompletedEventHandler
        
        '''<remarks/>
        Public Event RekapLatCompleted As RekapLatCompletedEventHandler
        
        '''<remarks/>
        Public Event RekapSkorCompleted As RekapSkorCompletedEventHandler
        
        '''<remarks/>
        Public Event RumpunDikCompleted As RumpunDikCompletedEventHandler
        
        '''<remarks/>
        Public Event UnitorCompleted As UnitorCompletedEventHandler
        
        '''<remarks/>
        Public Event OtoritasCompleted As OtoritasCompletedEventHandler
        
        '''<remarks/>
        Public Event MenuCompleted As MenuCompletedEventHandler
        
        '''<remarks/>
        Public Event PenggunaCompleted As PenggunaCompletedEventHandler
        
        '''<remarks/>
        Public Event tabelpnsCompleted As tabelpnsCompletedEventHandler
        
        '''<remarks/>
        Public Event rwJabatanCompleted As rwJabatanCompletedEventHandler
        
        '''<remarks/>
        Public Event rwPangkatCompleted As rwPangkatCompletedEventHandler
        
        '''<remarks/>
        Public Event istriCompleted As istriCompletedEventHandler
        
        '''<remarks/>
        Public Event anakCompleted As anakCompletedEventHandler
        
        '''<remarks/>
        Public Event ortuCompleted As ortuCompletedEventHandler
        
        '''<remarks/>
        Public Event UserCompleted As UserCompletedEventHandler
        
        '''<remarks/>
        Public Event DukPnsCompleted As DukPnsCompletedEventHandler
        
        '''<remarks/>
        Public Event SkpTabelCompleted As SkpTabelCompletedEventHandler
        
        '''<remarks/>
        Public Event SkpKontrakCompleted As SkpKontrakCompletedEventHandler
        
        '''<remarks/>
        Public Event SkpKontrakDetilCompleted As SkpKontrakDetilCompletedEventHandler
        
        '''<remarks/>
        Public Event SkpTugasCompleted As SkpTugasCompletedEventHandler
        
        '''<remarks/>
        Public Event SkpPrilakuCompleted As SkpPrilakuCompletedEventHandler
        
        '''<remarks/>
        Public Event SkpTgsTamCompleted As SkpTgsTamCompletedEventHandler
        
        '''<remarks/>
        Public Event UniversitasCompleted As UniversitasCompletedEventHandler
        
        '''<remarks/>
        Public Event IzinBelajarCompleted As IzinBelajarCompletedEventHandler
        
        '''<remarks/>
        Public Event RefJabStrCompleted As RefJabStrCompletedEventHandler
        
        '''<remarks/>
        Public Event RefGolruCompleted As RefGolruCompletedEventHandler
        
        '''<remarks/>
        Public Event RefEselonCompleted As RefEselonCompletedEventHandler
        
        '''<remarks/>
        Public Event pnsLP2PCompleted As pnsLP2PCompletedEventHandler
        
        '''<remarks/>
        Public Event EmpatPuluhCompleted As EmpatPuluhCompletedEventHandler
        
        '''<remarks/>
        Public Event EnamLimaCompleted As EnamLimaCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function searchname(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Invoke looks up the method to call by this name, so the string must stay equal to
            ' the Visual Basic method name. Renaming one without the other fails at run time, not
            ' at compile time. The SOAPAction of this call is shared with carikartu, RekapDik,
            ' RekapLat, RekapSkor, RumpunDik, Unitor, Otoritas, Menu and Pengguna. Those requests
            ' differ only in the body element, which is named after the method.
            Dim results() As Object = Me.Invoke("searchname", New Object() {key})
            ' The single return part is results(0). If the response carries no value, the cast
            ' yields Nothing, so callers must allow for a Nothing result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchnameAsync(ByVal key As String)
            ' Passes Nothing as the state. Only one call started this way can be outstanding on
            ' this proxy at a time.
            Me.searchnameAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchnameAsync(ByVal key As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and reused for
            ' every later one.
            If (Me.searchnameOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance. Because it is stored in the
                ' field, searchnameAsync calls made on different proxies each complete through
                ' their own proxy's event.
                Me.searchnameOperationCompleted = AddressOf Me.OnsearchnameOperationCompleted
            End If
            ' InvokeAsync returns at once. The result arrives through
            ' OnsearchnameOperationCompleted on the synchronization context current at this call,
            ' which is the UI thread when called from a form. Two calls outstanding on the same
            ' proxy with the same userState make InvokeAsync throw InvalidOperationException, so
            ' overlapping calls need distinct state objects.
            Me.InvokeAsync("searchname", New Object() {key}, Me.searchnameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished searchname asynchronous call and turns the base class's
        ''' untyped argument into the typed searchnameCompletedEventArgs that handlers receive.
        ''' </summary>
        Private Sub OnsearchnameOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is discarded without notice, and so is any
            ' server error or cancellation.
            If (Not (Me.searchnameCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs the base class hands to the completion
                ' callback for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged. Results is the array
                ' whose first entry is the returned string.
                RaiseEvent searchnameCompleted(Me, New searchnameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#RiwayatPendidikan", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RwDik(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' As with searchname, this string must equal the method name so that Invoke finds this
            ' method's SoapRpcMethod attribute. The attribute carries the #RiwayatPendidikan
            ' SOAPAction, which no other operation in this class uses.
            Dim results() As Object = Me.Invoke("RwDik", New Object() {key})
            ' results(0) holds the part named "return" in the RPC response. A missing value casts
            ' to Nothing rather than raising an error.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RwDikAsync(ByVal key As String)
            ' Differs from the two-argument overload only in the state it supplies. A call started
            ' here can therefore be cancelled only by passing Nothing to CancelAsync.
            Me.RwDikAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RwDikAsync(ByVal key As String, ByVal userState As Object)
            ' The check makes creation lazy; after the first RwDikAsync call the stored delegate
            ' is reused.
            If (Me.RwDikOperationCompleted Is Nothing) Then
                Me.RwDikOperationCompleted = AddressOf Me.OnRwDikOperationCompleted
            End If
            ' A new Object array is built for each call. Its order must match the parameter order
            ' of the synchronous RwDik, whose attributes the base class uses to build the request.
            Me.InvokeAsync("RwDik", New Object() {key}, Me.RwDikOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Private completion routine for RwDik. Callers never call it directly; they attach to
        ''' RwDikCompleted instead.
        ''' </summary>
        Private Sub OnRwDikOperationCompleted(ByVal arg As Object)
            ' RwDikCompletedEvent is the backing field that Visual Basic declares implicitly for
            ' the RwDikCompleted event. Testing it for Nothing skips the cast and the event-args
            ' construction when no handler is attached.
            If (Not (Me.RwDikCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside the results, so a handler learns of a
                ' failed or cancelled call only by inspecting those values on the event arguments.
                RaiseEvent RwDikCompleted(Me, New RwDikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#RiwayatDiklat", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RwLat(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The #RiwayatDiklat SOAPAction on this method is used by no other operation in this
            ' class. The name string must still match RwLat for Invoke to find it.
            Dim results() As Object = Me.Invoke("RwLat", New Object() {key})
            ' The single "return" value is cast to String; a response without a value yields
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RwLatAsync(ByVal key As String)
            ' Forwards with Nothing as the state, so a second RwLatAsync started this way while
            ' the first is still pending collides on that state.
            Me.RwLatAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RwLatAsync(ByVal key As String, ByVal userState As Object)
            ' Lazy creation of the RwLat callback.
            If (Me.RwLatOperationCompleted Is Nothing) Then
                Me.RwLatOperationCompleted = AddressOf Me.OnRwLatOperationCompleted
            End If
            ' The key is wrapped in a one-element array, matching RwLat's single parameter.
            Me.InvokeAsync("RwLat", New Object() {key}, Me.RwLatOperationCompleted, userState)
        End Sub
        
        Private Sub OnRwLatOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler listens, so an unobserved RwLat result or error is
            ' dropped.
            If (Not (Me.RwLatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sender is this proxy. A handler shared by several proxies can tell them apart by
                ' sender.
                RaiseEvent RwLatCompleted(Me, New RwLatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#EksekusiData", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function EksekusiKonf(ByVal key As String, ByVal konf As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' key and konf travel as the request's two parameters in this order. The array must
            ' follow the method's parameter order.
            Dim results() As Object = Me.Invoke("EksekusiKonf", New Object() {key, konf})
            ' Only results(0) is read, since the operation declares a single return value and no
            ' out parameters.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EksekusiKonfAsync(ByVal key As String, ByVal konf As String)
            ' Both arguments are forwarded unchanged, with Nothing supplied as the state.
            Me.EksekusiKonfAsync(key, konf, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EksekusiKonfAsync(ByVal key As String, ByVal konf As String, ByVal userState As Object)
            ' Lazy creation of the EksekusiKonf callback.
            If (Me.EksekusiKonfOperationCompleted Is Nothing) Then
                Me.EksekusiKonfOperationCompleted = AddressOf Me.OnEksekusiKonfOperationCompleted
            End If
            ' The array holds both parameters in the same order as the synchronous call.
            ' Overlapping calls still need distinct userState objects.
            Me.InvokeAsync("EksekusiKonf", New Object() {key, konf}, Me.EksekusiKonfOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for EksekusiKonf; it receives the same kind of argument as the
        ''' single-parameter operations.
        ''' </summary>
        Private Sub OnEksekusiKonfOperationCompleted(ByVal arg As Object)
            If (Not (Me.EksekusiKonfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the results array; the request's key and konf are not
                ' carried back to the handler.
                RaiseEvent EksekusiKonfCompleted(Me, New EksekusiKonfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function carikartu(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Uses the same SOAPAction as searchname; only the method name in Invoke and in the
            ' request element tells the server which call this is.
            Dim results() As Object = Me.Invoke("carikartu", New Object() {key})
            ' The string returned here comes from a separate request element, carikartu, even
            ' though the SOAPAction header matches that of searchname.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub carikartuAsync(ByVal key As String)
            ' Nothing is supplied as the state, as in every one-argument Async overload here.
            Me.carikartuAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub carikartuAsync(ByVal key As String, ByVal userState As Object)
            If (Me.carikartuOperationCompleted Is Nothing) Then
                Me.carikartuOperationCompleted = AddressOf Me.OncarikartuOperationCompleted
            End If
            ' The method name must be repeated exactly here as well; InvokeAsync resolves it the
            ' same way Invoke does.
            Me.InvokeAsync("carikartu", New Object() {key}, Me.carikartuOperationCompleted, userState)
        End Sub
        
        Private Sub OncarikartuOperationCompleted(ByVal arg As Object)
            If (Not (Me.carikartuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the synchronization context captured by carikartuAsync, so a form can
                ' update controls directly in the handler.
                RaiseEvent carikartuCompleted(Me, New carikartuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RekapDik(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction; the RekapDik request element is what
            ' distinguishes it.
            Dim results() As Object = Me.Invoke("RekapDik", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RekapDikAsync(ByVal key As String)
            ' Forwards with Nothing as the state.
            Me.RekapDikAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RekapDikAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RekapDikOperationCompleted Is Nothing) Then
                Me.RekapDikOperationCompleted = AddressOf Me.OnRekapDikOperationCompleted
            End If
            ' Only the key is sent, in a one-element array.
            Me.InvokeAsync("RekapDik", New Object() {key}, Me.RekapDikOperationCompleted, userState)
        End Sub
        
        Private Sub OnRekapDikOperationCompleted(ByVal arg As Object)
            ' The same no-listener shortcut as in the other completion routines.
            If (Not (Me.RekapDikCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RekapDikCompleted(Me, New RekapDikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RekapLat(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the RekapLat element.
            Dim results() As Object = Me.Invoke("RekapLat", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RekapLatAsync(ByVal key As String)
            Me.RekapLatAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RekapLatAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RekapLatOperationCompleted Is Nothing) Then
                Me.RekapLatOperationCompleted = AddressOf Me.OnRekapLatOperationCompleted
            End If
            ' Starts the call and returns at once; the result arrives later through
            ' RekapLatCompleted.
            Me.InvokeAsync("RekapLat", New Object() {key}, Me.RekapLatOperationCompleted, userState)
        End Sub
        
        Private Sub OnRekapLatOperationCompleted(ByVal arg As Object)
            ' With no handler, a RekapLat error also goes unnoticed.
            If (Not (Me.RekapLatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RekapLatCompleted(Me, New RekapLatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RekapSkor(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the RekapSkor element.
            Dim results() As Object = Me.Invoke("RekapSkor", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RekapSkorAsync(ByVal key As String)
            Me.RekapSkorAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RekapSkorAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RekapSkorOperationCompleted Is Nothing) Then
                Me.RekapSkorOperationCompleted = AddressOf Me.OnRekapSkorOperationCompleted
            End If
            ' Overlapping RekapSkor calls need distinct userState objects, just as for searchname.
            Me.InvokeAsync("RekapSkor", New Object() {key}, Me.RekapSkorOperationCompleted, userState)
        End Sub
        
        Private Sub OnRekapSkorOperationCompleted(ByVal arg As Object)
            If (Not (Me.RekapSkorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RekapSkorCompleted(Me, New RekapSkorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RumpunDik(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the RumpunDik element.
            Dim results() As Object = Me.Invoke("RumpunDik", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RumpunDikAsync(ByVal key As String)
            Me.RumpunDikAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RumpunDikAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RumpunDikOperationCompleted Is Nothing) Then
                Me.RumpunDikOperationCompleted = AddressOf Me.OnRumpunDikOperationCompleted
            End If
            ' Starts RumpunDik without blocking the calling thread.
            Me.InvokeAsync("RumpunDik", New Object() {key}, Me.RumpunDikOperationCompleted, userState)
        End Sub
        
        Private Sub OnRumpunDikOperationCompleted(ByVal arg As Object)
            If (Not (Me.RumpunDikCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RumpunDikCompleted(Me, New RumpunDikCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function Unitor(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the Unitor element.
            Dim results() As Object = Me.Invoke("Unitor", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitorAsync(ByVal key As String)
            Me.UnitorAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitorAsync(ByVal key As String, ByVal userState As Object)
            If (Me.UnitorOperationCompleted Is Nothing) Then
                Me.UnitorOperationCompleted = AddressOf Me.OnUnitorOperationCompleted
            End If
            ' Starts Unitor without blocking the calling thread.
            Me.InvokeAsync("Unitor", New Object() {key}, Me.UnitorOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnitorCompleted(Me, New UnitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function Otoritas(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the Otoritas element.
            Dim results() As Object = Me.Invoke("Otoritas", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OtoritasAsync(ByVal key As String)
            Me.OtoritasAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OtoritasAsync(ByVal key As String, ByVal userState As Object)
            If (Me.OtoritasOperationCompleted Is Nothing) Then
                Me.OtoritasOperationCompleted = AddressOf Me.OnOtoritasOperationCompleted
            End If
            ' Starts Otoritas without blocking the calling thread.
            Me.InvokeAsync("Otoritas", New Object() {key}, Me.OtoritasOperationCompleted, userState)
        End Sub
        
        Private Sub OnOtoritasOperationCompleted(ByVal arg As Object)
            If (Not (Me.OtoritasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OtoritasCompleted(Me, New OtoritasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function Menu(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the Menu element.
            Dim results() As Object = Me.Invoke("Menu", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MenuAsync(ByVal key As String)
            Me.MenuAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MenuAsync(ByVal key As String, ByVal userState As Object)
            If (Me.MenuOperationCompleted Is Nothing) Then
                Me.MenuOperationCompleted = AddressOf Me.OnMenuOperationCompleted
            End If
            ' Starts Menu without blocking the calling thread.
            Me.InvokeAsync("Menu", New Object() {key}, Me.MenuOperationCompleted, userState)
        End Sub
        
        Private Sub OnMenuOperationCompleted(ByVal arg As Object)
            If (Not (Me.MenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MenuCompleted(Me, New MenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#searching", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function Pengguna(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the shared #searching SOAPAction under the Pengguna element, the last
            ' operation in that group.
            Dim results() As Object = Me.Invoke("Pengguna", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PenggunaAsync(ByVal key As String)
            Me.PenggunaAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PenggunaAsync(ByVal key As String, ByVal userState As Object)
            If (Me.PenggunaOperationCompleted Is Nothing) Then
                Me.PenggunaOperationCompleted = AddressOf Me.OnPenggunaOperationCompleted
            End If
            ' Starts Pengguna without blocking the calling thread.
            Me.InvokeAsync("Pengguna", New Object() {key}, Me.PenggunaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPenggunaOperationCompleted(ByVal arg As Object)
            If (Not (Me.PenggunaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PenggunaCompleted(Me, New PenggunaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function tabelpns(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The #PNS SOAPAction is shared with rwJabatan, rwPangkat, istri, anak, ortu, DukPns,
            ' RefJabStr, RefGolru and RefEselon. The request element, named after the method,
            ' tells them apart.
            Dim results() As Object = Me.Invoke("tabelpns", New Object() {key})
            ' As with every operation here, the result is a single string; any structure inside it
            ' is up to the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub tabelpnsAsync(ByVal key As String)
            Me.tabelpnsAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub tabelpnsAsync(ByVal key As String, ByVal userState As Object)
            If (Me.tabelpnsOperationCompleted Is Nothing) Then
                Me.tabelpnsOperationCompleted = AddressOf Me.OntabelpnsOperationCompleted
            End If
            ' Starts tabelpns without blocking the calling thread.
            Me.InvokeAsync("tabelpns", New Object() {key}, Me.tabelpnsOperationCompleted, userState)
        End Sub
        
        Private Sub OntabelpnsOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabelpnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabelpnsCompleted(Me, New tabelpnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function rwJabatan(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the rwJabatan element.
            Dim results() As Object = Me.Invoke("rwJabatan", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub rwJabatanAsync(ByVal key As String)
            Me.rwJabatanAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub rwJabatanAsync(ByVal key As String, ByVal userState As Object)
            If (Me.rwJabatanOperationCompleted Is Nothing) Then
                Me.rwJabatanOperationCompleted = AddressOf Me.OnrwJabatanOperationCompleted
            End If
            ' Starts rwJabatan without blocking the calling thread.
            Me.InvokeAsync("rwJabatan", New Object() {key}, Me.rwJabatanOperationCompleted, userState)
        End Sub
        
        Private Sub OnrwJabatanOperationCompleted(ByVal arg As Object)
            If (Not (Me.rwJabatanCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent rwJabatanCompleted(Me, New rwJabatanCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function rwPangkat(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the rwPangkat element.
            Dim results() As Object = Me.Invoke("rwPangkat", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub rwPangkatAsync(ByVal key As String)
            Me.rwPangkatAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub rwPangkatAsync(ByVal key As String, ByVal userState As Object)
            If (Me.rwPangkatOperationCompleted Is Nothing) Then
                Me.rwPangkatOperationCompleted = AddressOf Me.OnrwPangkatOperationCompleted
            End If
            Me.InvokeAsync("rwPangkat", New Object() {key}, Me.rwPangkatOperationCompleted, userState)
        End Sub
        
        Private Sub OnrwPangkatOperationCompleted(ByVal arg As Object)
            If (Not (Me.rwPangkatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent rwPangkatCompleted(Me, New rwPangkatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function istri(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the istri element.
            Dim results() As Object = Me.Invoke("istri", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub istriAsync(ByVal key As String)
            Me.istriAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub istriAsync(ByVal key As String, ByVal userState As Object)
            If (Me.istriOperationCompleted Is Nothing) Then
                Me.istriOperationCompleted = AddressOf Me.OnistriOperationCompleted
            End If
            Me.InvokeAsync("istri", New Object() {key}, Me.istriOperationCompleted, userState)
        End Sub
        
        Private Sub OnistriOperationCompleted(ByVal arg As Object)
            If (Not (Me.istriCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent istriCompleted(Me, New istriCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function anak(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the anak element.
            Dim results() As Object = Me.Invoke("anak", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub anakAsync(ByVal key As String)
            Me.anakAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub anakAsync(ByVal key As String, ByVal userState As Object)
            If (Me.anakOperationCompleted Is Nothing) Then
                Me.anakOperationCompleted = AddressOf Me.OnanakOperationCompleted
            End If
            Me.InvokeAsync("anak", New Object() {key}, Me.anakOperationCompleted, userState)
        End Sub
        
        Private Sub OnanakOperationCompleted(ByVal arg As Object)
            If (Not (Me.anakCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent anakCompleted(Me, New anakCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function ortu(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the ortu element.
            Dim results() As Object = Me.Invoke("ortu", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ortuAsync(ByVal key As String)
            Me.ortuAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ortuAsync(ByVal key As String, ByVal userState As Object)
            If (Me.ortuOperationCompleted Is Nothing) Then
                Me.ortuOperationCompleted = AddressOf Me.OnortuOperationCompleted
            End If
            Me.InvokeAsync("ortu", New Object() {key}, Me.ortuOperationCompleted, userState)
        End Sub
        
        Private Sub OnortuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ortuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ortuCompleted(Me, New ortuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function User(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The #SKP SOAPAction is shared with SkpTabel, SkpKontrak, SkpKontrakDetil, SkpTugas,
            ' SkpPrilaku, SkpTgsTam and Universitas. The request element tells them apart.
            Dim results() As Object = Me.Invoke("User", New Object() {key})
            ' The single returned string, or Nothing if the response carries no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UserAsync(ByVal key As String)
            Me.UserAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UserAsync(ByVal key As String, ByVal userState As Object)
            If (Me.UserOperationCompleted Is Nothing) Then
                Me.UserOperationCompleted = AddressOf Me.OnUserOperationCompleted
            End If
            Me.InvokeAsync("User", New Object() {key}, Me.UserOperationCompleted, userState)
        End Sub
        
        Private Sub OnUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.UserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UserCompleted(Me, New UserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function DukPns(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Although it is declared among the #SKP operations, DukPns is sent with the #PNS
            ' SOAPAction.
            Dim results() As Object = Me.Invoke("DukPns", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DukPnsAsync(ByVal key As String)
            Me.DukPnsAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DukPnsAsync(ByVal key As String, ByVal userState As Object)
            If (Me.DukPnsOperationCompleted Is Nothing) Then
                Me.DukPnsOperationCompleted = AddressOf Me.OnDukPnsOperationCompleted
            End If
            ' Starts DukPns without blocking the calling thread.
            Me.InvokeAsync("DukPns", New Object() {key}, Me.DukPnsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDukPnsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DukPnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DukPnsCompleted(Me, New DukPnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function SkpTabel(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #SKP SOAPAction under the SkpTabel element.
            Dim results() As Object = Me.Invoke("SkpTabel", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkpTabelAsync(ByVal key As String)
            Me.SkpTabelAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkpTabelAsync(ByVal key As String, ByVal userState As Object)
            If (Me.SkpTabelOperationCompleted Is Nothing) Then
                Me.SkpTabelOperationCompleted = AddressOf Me.OnSkpTabelOperationCompleted
            End If
            Me.InvokeAsync("SkpTabel", New Object() {key}, Me.SkpTabelOperationCompleted, userState)
        End Sub
        
        Private Sub OnSkpTabelOperationCompleted(ByVal arg As Object)
            If (Not (Me.SkpTabelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SkpTabelCompleted(Me, New SkpTabelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function SkpKontrak(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #SKP SOAPAction under the SkpKontrak element.
            Dim results() As Object = Me.Invoke("SkpKontrak", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkpKontrakAsync(ByVal key As String)
            Me.SkpKontrakAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkpKontrakAsync(ByVal key As String, ByVal userState As Object)
            If (Me.SkpKontrakOperationCompleted Is Nothing) Then
                Me.SkpKontrakOperationCompleted = AddressOf Me.OnSkpKontrakOperationCompleted
            End If
            Me.InvokeAsync("SkpKontrak", New Object() {key}, Me.SkpKontrakOperationCompleted, userState)
        End Sub
        
        Private Sub OnSkpKontrakOperationCompleted(ByVal arg As Object)
            If (Not (Me.SkpKontrakCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SkpKontrakCompleted(Me, New SkpKontrakCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function SkpKontrakDetil(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #SKP SOAPAction under the SkpKontrakDetil element. Its own name string
            ' keeps it apart from SkpKontrak, since both names begin with the same text.
            Dim results() As Object = Me.Invoke("SkpKontrakDetil", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkpKontrakDetilAsync(ByVal key As String)
            Me.SkpKontrakDetilAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkpKontrakDetilAsync(ByVal key As String, ByVal userState As Object)
            If (Me.SkpKontrakDetilOperationCompleted Is Nothing) Then
                Me.SkpKontrakDetilOperationCompleted = AddressOf Me.OnSkpKontrakDetilOperationCompleted
            End If
            Me.InvokeAsync("SkpKontrakDetil", New Object() {key}, Me.SkpKontrakDetilOperationCompleted, userState)
        End Sub
        
        Private Sub OnSkpKontrakDetilOperationCompleted(ByVal arg As Object)
            If (Not (Me.SkpKontrakDetilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SkpKontrakDetilCompleted(Me, New SkpKontrakDetilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function SkpTugas(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #SKP SOAPAction under the SkpTugas element.
            Dim results() As Object = Me.Invoke("SkpTugas", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkpTugasAsync(ByVal key As String)
            Me.SkpTugasAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkpTugasAsync(ByVal key As String, ByVal userState As Object)
            If (Me.SkpTugasOperationCompleted Is Nothing) Then
                Me.SkpTugasOperationCompleted = AddressOf Me.OnSkpTugasOperationCompleted
            End If
            Me.InvokeAsync("SkpTugas", New Object() {key}, Me.SkpTugasOperationCompleted, userState)
        End Sub
        
        Private Sub OnSkpTugasOperationCompleted(ByVal arg As Object)
            If (Not (Me.SkpTugasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SkpTugasCompleted(Me, New SkpTugasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function SkpPrilaku(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #SKP SOAPAction under the SkpPrilaku element.
            Dim results() As Object = Me.Invoke("SkpPrilaku", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkpPrilakuAsync(ByVal key As String)
            Me.SkpPrilakuAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkpPrilakuAsync(ByVal key As String, ByVal userState As Object)
            If (Me.SkpPrilakuOperationCompleted Is Nothing) Then
                Me.SkpPrilakuOperationCompleted = AddressOf Me.OnSkpPrilakuOperationCompleted
            End If
            Me.InvokeAsync("SkpPrilaku", New Object() {key}, Me.SkpPrilakuOperationCompleted, userState)
        End Sub
        
        Private Sub OnSkpPrilakuOperationCompleted(ByVal arg As Object)
            If (Not (Me.SkpPrilakuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SkpPrilakuCompleted(Me, New SkpPrilakuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function SkpTgsTam(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #SKP SOAPAction under the SkpTgsTam element.
            Dim results() As Object = Me.Invoke("SkpTgsTam", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SkpTgsTamAsync(ByVal key As String)
            Me.SkpTgsTamAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SkpTgsTamAsync(ByVal key As String, ByVal userState As Object)
            If (Me.SkpTgsTamOperationCompleted Is Nothing) Then
                Me.SkpTgsTamOperationCompleted = AddressOf Me.OnSkpTgsTamOperationCompleted
            End If
            Me.InvokeAsync("SkpTgsTam", New Object() {key}, Me.SkpTgsTamOperationCompleted, userState)
        End Sub
        
        Private Sub OnSkpTgsTamOperationCompleted(ByVal arg As Object)
            If (Not (Me.SkpTgsTamCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SkpTgsTamCompleted(Me, New SkpTgsTamCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SKP", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function Universitas(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Universitas has no Skp prefix but is still sent with the #SKP SOAPAction.
            Dim results() As Object = Me.Invoke("Universitas", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UniversitasAsync(ByVal key As String)
            Me.UniversitasAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UniversitasAsync(ByVal key As String, ByVal userState As Object)
            If (Me.UniversitasOperationCompleted Is Nothing) Then
                Me.UniversitasOperationCompleted = AddressOf Me.OnUniversitasOperationCompleted
            End If
            Me.InvokeAsync("Universitas", New Object() {key}, Me.UniversitasOperationCompleted, userState)
        End Sub
        
        Private Sub OnUniversitasOperationCompleted(ByVal arg As Object)
            If (Not (Me.UniversitasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UniversitasCompleted(Me, New UniversitasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#SIDAK", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function IzinBelajar(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The only call in this class that uses the #SIDAK SOAPAction; like the others, it
            ' takes one key and returns one string.
            Dim results() As Object = Me.Invoke("IzinBelajar", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IzinBelajarAsync(ByVal key As String)
            Me.IzinBelajarAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IzinBelajarAsync(ByVal key As String, ByVal userState As Object)
            If (Me.IzinBelajarOperationCompleted Is Nothing) Then
                Me.IzinBelajarOperationCompleted = AddressOf Me.OnIzinBelajarOperationCompleted
            End If
            ' Starts IzinBelajar without blocking the calling thread.
            Me.InvokeAsync("IzinBelajar", New Object() {key}, Me.IzinBelajarOperationCompleted, userState)
        End Sub
        
        Private Sub OnIzinBelajarOperationCompleted(ByVal arg As Object)
            If (Not (Me.IzinBelajarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IzinBelajarCompleted(Me, New IzinBelajarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RefJabStr(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the RefJabStr element.
            Dim results() As Object = Me.Invoke("RefJabStr", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RefJabStrAsync(ByVal key As String)
            Me.RefJabStrAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RefJabStrAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RefJabStrOperationCompleted Is Nothing) Then
                Me.RefJabStrOperationCompleted = AddressOf Me.OnRefJabStrOperationCompleted
            End If
            Me.InvokeAsync("RefJabStr", New Object() {key}, Me.RefJabStrOperationCompleted, userState)
        End Sub
        
        Private Sub OnRefJabStrOperationCompleted(ByVal arg As Object)
            If (Not (Me.RefJabStrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RefJabStrCompleted(Me, New RefJabStrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RefGolru(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the RefGolru element.
            Dim results() As Object = Me.Invoke("RefGolru", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RefGolruAsync(ByVal key As String)
            Me.RefGolruAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RefGolruAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RefGolruOperationCompleted Is Nothing) Then
                Me.RefGolruOperationCompleted = AddressOf Me.OnRefGolruOperationCompleted
            End If
            Me.InvokeAsync("RefGolru", New Object() {key}, Me.RefGolruOperationCompleted, userState)
        End Sub
        
        Private Sub OnRefGolruOperationCompleted(ByVal arg As Object)
            If (Not (Me.RefGolruCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RefGolruCompleted(Me, New RefGolruCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#PNS", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function RefEselon(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #PNS SOAPAction under the RefEselon element.
            Dim results() As Object = Me.Invoke("RefEselon", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RefEselonAsync(ByVal key As String)
            Me.RefEselonAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RefEselonAsync(ByVal key As String, ByVal userState As Object)
            If (Me.RefEselonOperationCompleted Is Nothing) Then
                Me.RefEselonOperationCompleted = AddressOf Me.OnRefEselonOperationCompleted
            End If
            Me.InvokeAsync("RefEselon", New Object() {key}, Me.RefEselonOperationCompleted, userState)
        End Sub
        
        Private Sub OnRefEselonOperationCompleted(ByVal arg As Object)
            If (Not (Me.RefEselonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RefEselonCompleted(Me, New RefEselonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#LP2P", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function pnsLP2P(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' The #LP2P SOAPAction is shared with EmpatPuluh and EnamLima. The request element
            ' tells them apart.
            Dim results() As Object = Me.Invoke("pnsLP2P", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pnsLP2PAsync(ByVal key As String)
            Me.pnsLP2PAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pnsLP2PAsync(ByVal key As String, ByVal userState As Object)
            If (Me.pnsLP2POperationCompleted Is Nothing) Then
                Me.pnsLP2POperationCompleted = AddressOf Me.OnpnsLP2POperationCompleted
            End If
            Me.InvokeAsync("pnsLP2P", New Object() {key}, Me.pnsLP2POperationCompleted, userState)
        End Sub
        
        Private Sub OnpnsLP2POperationCompleted(ByVal arg As Object)
            If (Not (Me.pnsLP2PCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent pnsLP2PCompleted(Me, New pnsLP2PCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#LP2P", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function EmpatPuluh(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #LP2P SOAPAction under the EmpatPuluh element.
            Dim results() As Object = Me.Invoke("EmpatPuluh", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmpatPuluhAsync(ByVal key As String)
            Me.EmpatPuluhAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmpatPuluhAsync(ByVal key As String, ByVal userState As Object)
            If (Me.EmpatPuluhOperationCompleted Is Nothing) Then
                Me.EmpatPuluhOperationCompleted = AddressOf Me.OnEmpatPuluhOperationCompleted
            End If
            Me.InvokeAsync("EmpatPuluh", New Object() {key}, Me.EmpatPuluhOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmpatPuluhOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmpatPuluhCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmpatPuluhCompleted(Me, New EmpatPuluhCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:evneLin#LP2P", RequestNamespace:="urn:evneLin", ResponseNamespace:="urn:evneLin")>  _
        Public Function EnamLima(ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            ' Sent with the #LP2P SOAPAction under the EnamLima element.
            Dim results() As Object = Me.Invoke("EnamLima", New Object() {key})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EnamLimaAsync(ByVal key As String)
            Me.EnamLimaAsync(key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EnamLimaAsync(ByVal key As String, ByVal userState As Object)
            If (Me.EnamLimaOperationCompleted Is Nothing) Then
                Me.EnamLimaOperationCompleted = AddressOf Me.OnEnamLimaOperationCompleted
            End If
            ' Starts EnamLima without blocking the calling thread; the result arrives through
            ' EnamLimaCompleted.
            Me.InvokeAsync("EnamLima", New Object() {key}, Me.EnamLimaOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnamLimaOperationCompleted(ByVal arg As Object)
            If (Not (Me.EnamLimaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every completion routine here, Results, Error, Cancelled and UserState
                ' pass to the typed arguments unchanged.
                RaiseEvent EnamLimaCompleted(Me, New EnamLimaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with this same userState object. Calls
            ' started with Nothing as their state can only be matched by passing Nothing here.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' True only for an absolute address naming localhost on a port of 1024 or above. The
        ''' result decides whether default credentials are switched on automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing counts as not local, so no Uri is built from it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' In the constructor this result leads to the Else branch and sets the flag True.
                ' In the Url setter it stops the AndAlso chain before anything else is parsed.
                Return false
            End If
            ' A non-empty string that is not an absolute URI makes this constructor throw
            ' UriFormatException. That exception then surfaces from the class constructor or from
            ' the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Reached only when both the port test and the host test succeed.
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace

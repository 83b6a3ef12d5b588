Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BETDAQ
    
    ''' <summary>
    ''' Proxy for the secure trading SOAP service. Each operation comes as a blocking call, an async
    ''' call with a completion event, and a private callback that turns the completion args into
    ''' typed event args. The XmlInclude entries let the serializer accept BaseResponse-derived
    ''' types and Order arrays where the schema declares a base type; without them the serializer
    ''' rejects those types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SecureService", [Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Order()))>  _
    Public Class SecureService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the SOAP header that is attached to every operation through the
        ''' SoapHeaderAttribute.
        ''' </summary>
        Private externalApiHeaderValueField As ExternalApiHeader
        
        ''' <summary>
        ''' Each completion delegate is created on the first async call of its operation and reused
        ''' for later calls.
        ''' </summary>
        Private ListBootstrapOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each operation has one of these fields. Exactly one two-argument Async method uses it,
        ''' and it points at exactly one On...OperationCompleted method with the same operation
        ''' name. Adding an operation therefore means adding the field, the event, the blocking
        ''' method, both Async overloads and the callback together, with all their names kept in
        ''' step.
        ''' </summary>
        Private ListOrdersChangedSinceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceOrdersNoReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PlaceOrdersWithReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelAllOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelAllOrdersOnMarketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAccountBalancesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListAccountPostingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateOrdersNoReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SuspendFromTradingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnsuspendFromTradingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SuspendOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SuspendAllOrdersOnMarketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnsuspendOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SuspendAllOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListBlacklistInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterHeartbeatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangeHeartbeatRegistrationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeregisterHeartbeatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' No code in this class clears any of these delegate fields. Once a delegate is created,
        ''' it stays for the lifetime of the proxy instance and is shared by every later async call
        ''' of its operation.
        ''' </summary>
        Private PulseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is true once the caller has set UseDefaultCredentials, or when the endpoint at
        ''' construction was not local. While it is true, the Url setter leaves credentials
        ''' untouched.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning here runs the shadowed setter below. With no earlier local URL, that
            ' setter only stores the value.
            Me.Url = "https://api.betdaq.com/v2.0/Secure/SecureService.asmx"
            ' The default endpoint uses https on port 443, so this branch is skipped and the flag
            ' becomes true. Default credentials are switched on automatically only for a localhost
            ' endpoint on port 1024 or above.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed UseDefaultCredentials setter, which
                ' also sets useDefaultCredentialsSetExplicitly to true. The reset on the next line
                ' must stay after it. Otherwise the automatic choice would look explicit, and the
                ' Url setter would never undo it when the proxy moves to a remote endpoint.
                Me.UseDefaultCredentials = true
                ' Marks the credential choice as automatic, so a later move to a remote URL may
                ' switch it back off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With the flag true from the start, the Url setter's credential branch can never
                ' fire on a proxy built with the default endpoint, whatever Url is assigned later.
                ' Credentials then change only when the caller assigns UseDefaultCredentials or
                ' the base Credentials property.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeaderAttribute on every operation names this property by string, so renaming it
        ''' breaks the header lookup for all calls. Set the value before calling; the header is read
        ''' as each request is written, and one value is shared by every call on this instance.
        ''' </summary>
        Public Property ExternalApiHeaderValue() As ExternalApiHeader
            Get
                Return Me.externalApiHeaderValueField
            End Get
            Set
                ' Response headers are never copied back into this property. The
                ' SoapHeaderAttribute on each operation keeps its default direction, In, so the
                ' value stays whatever the caller last assigned, and nothing the service sends
                ' back replaces it.
                Me.externalApiHeaderValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is Shadows, not Overrides. Code that holds the proxy through a base-class reference
        ''' sets MyBase.Url directly and skips the credential handling here.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' This reads straight from the base. A value assigned through a base-class
                ' reference, which bypasses the setter below, is still what this getter returns
                ' and what the next IsLocalFileSystemWebService check in the setter sees as the
                ' old URL.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are switched off only when all three hold: the current URL
                ' is a local host, the caller never set UseDefaultCredentials, and the new URL is
                ' not local. Credentials that were turned on automatically for a local endpoint
                ' therefore do not follow the proxy to a remote one.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written here, not Me.UseDefaultCredentials, so the flag
                    ' stays false; the shadowed setter would mark this automatic change as
                    ' explicit. Worked case: a proxy pointed at localhost on port 8080 gets
                    ' default credentials with the flag false. Setting Url to a remote https
                    ' endpoint then finds the old URL local, the flag false and the new URL not
                    ' local, so credentials go off. Setting Url back to localhost later does not
                    ' turn them on again, because this setter only ever turns them off.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment comes after the check because the check reads the old URL.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is also Shadows. Any explicit assignment, true or false, pins the value so the Url
        ''' setter no longer changes it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' This reports the base value however it was last set: explicitly through this
                ' property, by the constructor for a local endpoint, or switched off by the Url
                ' setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base setter also replaces the base credentials. True installs the process's
                ' default credentials, and false clears them. An explicit false therefore also
                ' discards any credentials assigned earlier through the Credentials property.
                MyBase.UseDefaultCredentials = value
                ' The flag is set after the base assignment and for both true and false, so even
                ' an explicit false pins the choice. From then on the Url setter's condition fails
                ' on its second test and leaves credentials alone for the rest of the instance's
                ' life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ListBootstrapOrdersCompleted As ListBootstrapOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event ListOrdersChangedSinceCompleted As ListOrdersChangedSinceCompletedEventHandler
        
        '''<remarks/>
        Public Event PlaceOrdersNoReceiptCompleted As PlaceOrdersNoReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event PlaceOrdersWithReceiptCompleted As PlaceOrdersWithReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelOrdersCompleted As CancelOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelAllOrdersCompleted As CancelAllOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelAllOrdersOnMarketCompleted As CancelAllOrdersOnMarketCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAccountBalancesCompleted As GetAccountBalancesCompletedEventHandler
        
        '''<remarks/>
        Public Event ListAccountPostingsCompleted As ListAccountPostingsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateOrdersNoReceiptCompleted As UpdateOrdersNoReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrderDetailsCompleted As GetOrderDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event ChangePasswordCompleted As ChangePasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event SuspendFromTradingCompleted As SuspendFromTradingCompletedEventHandler
        
        '''<remarks/>
        Public Event UnsuspendFromTradingCompleted As UnsuspendFromTradingCompletedEventHandler
        
        '''<remarks/>
        Public Event SuspendOrdersCompleted As SuspendOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event SuspendAllOrdersOnMarketCompleted As SuspendAllOrdersOnMarketCompletedEventHandler
        
        '''<remarks/>
        Public Event UnsuspendOrdersCompleted As UnsuspendOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event SuspendAllOrdersCompleted As SuspendAllOrdersCompletedEventHandler
        
        '''<remarks/>
        Public Event ListBlacklistInformationCompleted As ListBlacklistInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event RegisterHeartbeatCompleted As RegisterHeartbeatCompletedEventHandler
        
        '''<remarks/>
        Public Event ChangeHeartbeatRegistrationCompleted As ChangeHeartbeatRegistrationCompletedEventHandler
        
        '''<remarks/>
        Public Event DeregisterHeartbeatCompleted As DeregisterHeartbeatCompletedEventHandler
        
        '''<remarks/>
        Public Event PulseCompleted As PulseCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListBootstrapOrders", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListBootstrapOrders(ByVal listBootstrapOrdersRequest As ListBootstrapOrdersRequest) As ListBootstrapOrdersResponse
            ' The call uses the wrapped, literal style. The request element is named after the
            ' operation in the ExternalAPI namespace, and each parameter's name becomes a child
            ' element name, so renaming a parameter changes the message on the wire. Invoke
            ' returns the return value at index 0 followed by any out parameters; these operations
            ' have no ByRef parameters, so only index 0 is read. A SOAP fault is thrown from
            ' Invoke as SoapException, and a transport failure as WebException.
            Dim results() As Object = Me.Invoke("ListBootstrapOrders", New Object() {listBootstrapOrdersRequest})
            ' When results(0) is Nothing, CType returns Nothing instead of throwing. A caller of
            ' this blocking method can therefore receive Nothing as the response and should check
            ' for it before reading members.
            Return CType(results(0),ListBootstrapOrdersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListBootstrapOrdersAsync(ByVal listBootstrapOrdersRequest As ListBootstrapOrdersRequest)
            ' This overload passes Nothing as userState. The call then cannot be told apart from
            ' other stateless calls, either when cancelling or in the completed event.
            Me.ListBootstrapOrdersAsync(listBootstrapOrdersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListBootstrapOrdersAsync(ByVal listBootstrapOrdersRequest As ListBootstrapOrdersRequest, ByVal userState As Object)
            ' There is no lock here. Two threads racing through this check each create an
            ' equivalent delegate to the same method, so the outcome is the same.
            If (Me.ListBootstrapOrdersOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, so the completion of every
                ' ListBootstrapOrders call started here is routed to this proxy's event.
                ' Concurrent calls of the operation share the one delegate and are told apart only
                ' through userState.
                Me.ListBootstrapOrdersOperationCompleted = AddressOf Me.OnListBootstrapOrdersOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is posted through the synchronization
            ' context current when this line runs, so a call started on a Windows Forms UI thread
            ' raises its completed event on that thread. userState identifies the pending call for
            ' CancelAsync and is handed back in the event args.
            Me.InvokeAsync("ListBootstrapOrders", New Object() {listBootstrapOrdersRequest}, Me.ListBootstrapOrdersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each finished call, whether it succeeded, failed or was cancelled. A
        ''' failure that the blocking method would throw arrives here in invokeArgs.Error instead.
        ''' Nothing is thrown back to the code that started the call.
        ''' </summary>
        Private Sub OnListBootstrapOrdersOperationCompleted(ByVal arg As Object)
            ' ListBootstrapOrdersCompletedEvent is the hidden field behind the event. If no
            ' handler is attached, the result, any error and the cancel flag are discarded without
            ' notice, so attach handlers before starting the call.
            If (Not (Me.ListBootstrapOrdersCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs to this callback. The cast holds
                ' only while this method is wired solely through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw results array, error, cancel flag and user state,
                ' each passed on unchanged.
                RaiseEvent ListBootstrapOrdersCompleted(Me, New ListBootstrapOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListOrdersChangedSince", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function ListOrdersChangedSince(ByVal listOrdersChangedSinceRequest As ListOrdersChangedSinceRequest) As ListOrdersChangedSinceResponse
            ' Invoke finds the metadata it needs by this string, which must equal the name of a
            ' method of this class that carries SoapDocumentMethodAttribute; here that is
            ' ListOrdersChangedSince itself. Renaming the method without changing the string, or
            ' the reverse, makes every call, blocking or async, fail at runtime. Listing the
            ' SoapHeaderAttribute second here changes nothing, since attribute order has no
            ' meaning.
            Dim results() As Object = Me.Invoke("ListOrdersChangedSince", New Object() {listOrdersChangedSinceRequest})
            ' With the wrapped style, the value cast here is read from inside a response element
            ' whose default name is the method name followed by Response. The child holding the
            ' return value defaults to the method name followed by Result. Renaming the method
            ' therefore also changes the response element names the proxy expects.
            Return CType(results(0),ListOrdersChangedSinceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListOrdersChangedSinceAsync(ByVal listOrdersChangedSinceRequest As ListOrdersChangedSinceRequest)
            Me.ListOrdersChangedSinceAsync(listOrdersChangedSinceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListOrdersChangedSinceAsync(ByVal listOrdersChangedSinceRequest As ListOrdersChangedSinceRequest, ByVal userState As Object)
            If (Me.ListOrdersChangedSinceOperationCompleted Is Nothing) Then
                Me.ListOrdersChangedSinceOperationCompleted = AddressOf Me.OnListOrdersChangedSinceOperationCompleted
            End If
            ' InvokeAsync looks up the same metadata as the blocking call, using the string
            ' ListOrdersChangedSince. The element names, SOAP action and header all come from the
            ' synchronous method's attributes and parameter names. The parameter names and
            ' attributes of these Async overloads have no effect on the message.
            Me.InvokeAsync("ListOrdersChangedSince", New Object() {listOrdersChangedSinceRequest}, Me.ListOrdersChangedSinceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' If the call was started on a thread with no synchronization context, such as a console
        ''' or service thread, this runs on a thread-pool thread. Handlers must then guard any state
        ''' they share with the thread that started the call.
        ''' </summary>
        Private Sub OnListOrdersChangedSinceOperationCompleted(ByVal arg As Object)
            ' Is binds more tightly than Not in Visual Basic, so this reads as Not (field Is
            ' Nothing): a plain test that at least one handler is attached.
            If (Not (Me.ListOrdersChangedSinceCompletedEvent) Is Nothing) Then
                ' The Results array inside invokeArgs has the same layout as the array the
                ' blocking method reads, with the response object at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RaiseEvent calls the attached handlers one after another, in the order they were
                ' added, on this same thread. A slow handler delays the rest, and under a UI
                ' context it also holds up the UI thread.
                RaiseEvent ListOrdersChangedSinceCompleted(Me, New ListOrdersChangedSinceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/PlaceOrdersNoReceipt", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function PlaceOrdersNoReceipt(ByVal placeOrdersNoReceiptRequest As PlaceOrdersNoReceiptRequest) As PlaceOrdersNoReceiptResponse
            ' This blocks the calling thread for the whole round trip, bounded by the base
            ' Timeout, which is 100000 milliseconds unless changed. When the timeout runs out,
            ' Invoke throws WebException with status Timeout, and the service may or may not have
            ' acted on the request.
            Dim results() As Object = Me.Invoke("PlaceOrdersNoReceipt", New Object() {placeOrdersNoReceiptRequest})
            Return CType(results(0),PlaceOrdersNoReceiptResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaceOrdersNoReceiptAsync(ByVal placeOrdersNoReceiptRequest As PlaceOrdersNoReceiptRequest)
            Me.PlaceOrdersNoReceiptAsync(placeOrdersNoReceiptRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaceOrdersNoReceiptAsync(ByVal placeOrdersNoReceiptRequest As PlaceOrdersNoReceiptRequest, ByVal userState As Object)
            If (Me.PlaceOrdersNoReceiptOperationCompleted Is Nothing) Then
                Me.PlaceOrdersNoReceiptOperationCompleted = AddressOf Me.OnPlaceOrdersNoReceiptOperationCompleted
            End If
            ' The request object and the shared header may be written out after this method
            ' returns. Leave both unchanged until the PlaceOrdersNoReceiptCompleted event arrives,
            ' because changing them sooner can alter what is sent.
            Me.InvokeAsync("PlaceOrdersNoReceipt", New Object() {placeOrdersNoReceiptRequest}, Me.PlaceOrdersNoReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceOrdersNoReceiptOperationCompleted(ByVal arg As Object)
            ' The event field is read here, at completion, not when the call starts. A handler
            ' attached after PlaceOrdersNoReceiptAsync returns but before the call finishes still
            ' receives the result.
            If (Not (Me.PlaceOrdersNoReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed is Me. One handler attached to the events of several proxy
                ' instances can therefore tell from the sender which proxy finished the call.
                RaiseEvent PlaceOrdersNoReceiptCompleted(Me, New PlaceOrdersNoReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/PlaceOrdersWithReceipt", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaceOrdersWithReceipt(ByVal orders As PlaceOrdersWithReceiptRequest) As PlaceOrdersWithReceiptResponse
            ' Under the wrapped style the parameter name orders is the element name sent to the
            ' service. The other operations name their element after the request type. Renaming
            ' this parameter changes the request.
            Dim results() As Object = Me.Invoke("PlaceOrdersWithReceipt", New Object() {orders})
            Return CType(results(0),PlaceOrdersWithReceiptResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaceOrdersWithReceiptAsync(ByVal orders As PlaceOrdersWithReceiptRequest)
            ' The wire element name stays orders here even though this overload has its own
            ' parameter. InvokeAsync takes the names from the synchronous PlaceOrdersWithReceipt,
            ' found by its string. Renaming only the Async parameters leaves the message
            ' unchanged, while renaming the blocking method's parameter changes it for both paths.
            Me.PlaceOrdersWithReceiptAsync(orders, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaceOrdersWithReceiptAsync(ByVal orders As PlaceOrdersWithReceiptRequest, ByVal userState As Object)
            If (Me.PlaceOrdersWithReceiptOperationCompleted Is Nothing) Then
                Me.PlaceOrdersWithReceiptOperationCompleted = AddressOf Me.OnPlaceOrdersWithReceiptOperationCompleted
            End If
            Me.InvokeAsync("PlaceOrdersWithReceipt", New Object() {orders}, Me.PlaceOrdersWithReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaceOrdersWithReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.PlaceOrdersWithReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An exception thrown by a handler is not caught here. It escapes into whatever
                ' runs the posted callback, such as the UI message loop, and never reaches the
                ' code that called PlaceOrdersWithReceiptAsync.
                RaiseEvent PlaceOrdersWithReceiptCompleted(Me, New PlaceOrdersWithReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/CancelOrders", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelOrders(ByVal cancelOrdersRequest As CancelOrdersRequest) As CancelOrdersResponse
            ' A reply whose content type is not XML, such as an HTML page returned with a success
            ' status, makes Invoke throw InvalidOperationException naming the content type it
            ' found. A caller that catches only SoapException and WebException will not catch it.
            Dim results() As Object = Me.Invoke("CancelOrders", New Object() {cancelOrdersRequest})
            Return CType(results(0),CancelOrdersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelOrdersAsync(ByVal cancelOrdersRequest As CancelOrdersRequest)
            Me.CancelOrdersAsync(cancelOrdersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelOrdersAsync(ByVal cancelOrdersRequest As CancelOrdersRequest, ByVal userState As Object)
            If (Me.CancelOrdersOperationCompleted Is Nothing) Then
                Me.CancelOrdersOperationCompleted = AddressOf Me.OnCancelOrdersOperationCompleted
            End If
            Me.InvokeAsync("CancelOrders", New Object() {cancelOrdersRequest}, Me.CancelOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelOrdersOperationCompleted(ByVal arg As Object)
            ' The event field is checked before the cast. A CancelOrders completion with no
            ' listener therefore never touches arg, and nothing about that call is observed
            ' anywhere.
            If (Not (Me.CancelOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only CancelOrdersCompleted is raised for this call. Handlers attached to the
                ' events of other operations, including CancelAllOrdersCompleted, are not
                ' notified.
                RaiseEvent CancelOrdersCompleted(Me, New CancelOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/CancelAllOrders", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function CancelAllOrders(ByVal cancelAllOrdersRequest As CancelAllOrdersRequest) As CancelAllOrdersResponse
            ' The first argument of the SoapDocumentMethodAttribute above is sent as the
            ' SOAPAction HTTP header of each CancelAllOrders request, blocking or async. Editing
            ' that attribute string changes the request the service receives. The operation name
            ' string here only selects which method's metadata Invoke uses.
            Dim results() As Object = Me.Invoke("CancelAllOrders", New Object() {cancelAllOrdersRequest})
            Return CType(results(0),CancelAllOrdersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelAllOrdersAsync(ByVal cancelAllOrdersRequest As CancelAllOrdersRequest)
            Me.CancelAllOrdersAsync(cancelAllOrdersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelAllOrdersAsync(ByVal cancelAllOrdersRequest As CancelAllOrdersRequest, ByVal userState As Object)
            If (Me.CancelAllOrdersOperationCompleted Is Nothing) Then
                Me.CancelAllOrdersOperationCompleted = AddressOf Me.OnCancelAllOrdersOperationCompleted
            End If
            Me.InvokeAsync("CancelAllOrders", New Object() {cancelAllOrdersRequest}, Me.CancelAllOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelAllOrdersOperationCompleted(ByVal arg As Object)
            ' RaiseEvent in Visual Basic does its own Nothing check, so this outer test is not
            ' what prevents an error. Its effect is to skip the cast and the allocation of
            ' CancelAllOrdersCompletedEventArgs when nobody listens. A handler removed between
            ' this test and RaiseEvent is therefore harmless.
            If (Not (Me.CancelAllOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelAllOrdersCompleted(Me, New CancelAllOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/CancelAllOrdersOnMarket", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function CancelAllOrdersOnMarket(ByVal cancelAllOrdersOnMarketRequest As CancelAllOrdersOnMarketRequest) As CancelAllOrdersOnMarketResponse
            ' CancelAllOrders and CancelAllOrdersOnMarket share a prefix but are separate
            ' operations. Each has its own action string, request and response types, delegate
            ' field, callback and event. When one block is copied to make another, every one of
            ' those names must change together.
            Dim results() As Object = Me.Invoke("CancelAllOrdersOnMarket", New Object() {cancelAllOrdersOnMarketRequest})
            Return CType(results(0),CancelAllOrdersOnMarketResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelAllOrdersOnMarketAsync(ByVal cancelAllOrdersOnMarketRequest As CancelAllOrdersOnMarketRequest)
            Me.CancelAllOrdersOnMarketAsync(cancelAllOrdersOnMarketRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelAllOrdersOnMarketAsync(ByVal cancelAllOrdersOnMarketRequest As CancelAllOrdersOnMarketRequest, ByVal userState As Object)
            If (Me.CancelAllOrdersOnMarketOperationCompleted Is Nothing) Then
                Me.CancelAllOrdersOnMarketOperationCompleted = AddressOf Me.OnCancelAllOrdersOnMarketOperationCompleted
            End If
            ' The operation string chooses the message, and the delegate chooses which callback,
            ' typed args and event receive the outcome. Both must name CancelAllOrdersOnMarket, or
            ' a completed call would be reported through another operation's event with the wrong
            ' args type.
            Me.InvokeAsync("CancelAllOrdersOnMarket", New Object() {cancelAllOrdersOnMarketRequest}, Me.CancelAllOrdersOnMarketOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelAllOrdersOnMarketOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelAllOrdersOnMarketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelAllOrdersOnMarketCompleted(Me, New CancelAllOrdersOnMarketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetAccountBalances", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountBalances(ByVal getAccountBalancesRequest As GetAccountBalancesRequest) As GetAccountBalancesResponse
            ' The message is sent as SOAP 1.1, the base class default, unless SoapVersion is
            ' changed on the proxy before the call. The literal, wrapped layout set by the
            ' attribute applies either way.
            Dim results() As Object = Me.Invoke("GetAccountBalances", New Object() {getAccountBalancesRequest})
            Return CType(results(0),GetAccountBalancesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAccountBalancesAsync(ByVal getAccountBalancesRequest As GetAccountBalancesRequest)
            Me.GetAccountBalancesAsync(getAccountBalancesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAccountBalancesAsync(ByVal getAccountBalancesRequest As GetAccountBalancesRequest, ByVal userState As Object)
            If (Me.GetAccountBalancesOperationCompleted Is Nothing) Then
                Me.GetAccountBalancesOperationCompleted = AddressOf Me.OnGetAccountBalancesOperationCompleted
            End If
            ' This returns before the network round trip finishes, so it is the form to use from a
            ' UI thread. Calling the blocking GetAccountBalances there would freeze the thread
            ' until the reply arrives or the timeout expires.
            Me.InvokeAsync("GetAccountBalances", New Object() {getAccountBalancesRequest}, Me.GetAccountBalancesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAccountBalancesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAccountBalancesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAccountBalancesCompleted(Me, New GetAccountBalancesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListAccountPostings", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function ListAccountPostings(ByVal listAccountPostingsRequest As ListAccountPostingsRequest) As ListAccountPostingsResponse
            ' The object array must hold one entry per parameter of the method named by the
            ' string, in the same order. ListAccountPostings has exactly one parameter, so the
            ' array has one element.
            Dim results() As Object = Me.Invoke("ListAccountPostings", New Object() {listAccountPostingsRequest})
            Return CType(results(0),ListAccountPostingsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListAccountPostingsAsync(ByVal listAccountPostingsRequest As ListAccountPostingsRequest)
            Me.ListAccountPostingsAsync(listAccountPostingsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListAccountPostingsAsync(ByVal listAccountPostingsRequest As ListAccountPostingsRequest, ByVal userState As Object)
            If (Me.ListAccountPostingsOperationCompleted Is Nothing) Then
                Me.ListAccountPostingsOperationCompleted = AddressOf Me.OnListAccountPostingsOperationCompleted
            End If
            Me.InvokeAsync("ListAccountPostings", New Object() {listAccountPostingsRequest}, Me.ListAccountPostingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnListAccountPostingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListAccountPostingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is built even when Error is set or Cancelled is true. In those
                ' cases the results array carries no response, so code reading the result must
                ' check Error and Cancelled first.
                RaiseEvent ListAccountPostingsCompleted(Me, New ListAccountPostingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/UpdateOrdersNoReceipt", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateOrdersNoReceipt(ByVal updateOrdersNoReceiptRequest As UpdateOrdersNoReceiptRequest) As UpdateOrdersNoReceiptResponse
            ' The endpoint is read from Url as each call starts, so every blocking call goes to
            ' the address assigned last. That includes an assignment made through a base-class
            ' reference, which skips the credential handling but still changes the endpoint.
            Dim results() As Object = Me.Invoke("UpdateOrdersNoReceipt", New Object() {updateOrdersNoReceiptRequest})
            Return CType(results(0),UpdateOrdersNoReceiptResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateOrdersNoReceiptAsync(ByVal updateOrdersNoReceiptRequest As UpdateOrdersNoReceiptRequest)
            Me.UpdateOrdersNoReceiptAsync(updateOrdersNoReceiptRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateOrdersNoReceiptAsync(ByVal updateOrdersNoReceiptRequest As UpdateOrdersNoReceiptRequest, ByVal userState As Object)
            If (Me.UpdateOrdersNoReceiptOperationCompleted Is Nothing) Then
                Me.UpdateOrdersNoReceiptOperationCompleted = AddressOf Me.OnUpdateOrdersNoReceiptOperationCompleted
            End If
            Me.InvokeAsync("UpdateOrdersNoReceipt", New Object() {updateOrdersNoReceiptRequest}, Me.UpdateOrdersNoReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateOrdersNoReceiptOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateOrdersNoReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UpdateOrdersNoReceiptCompleted is raised with the handler list as it stands at
                ' this moment. Handlers removed since the call began do not run, and handlers
                ' added since then do.
                RaiseEvent UpdateOrdersNoReceiptCompleted(Me, New UpdateOrdersNoReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetOrderDetails", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrderDetails(ByVal getOrderDetailsRequest As GetOrderDetailsRequest) As GetOrderDetailsResponse
            ' A fault returned by the service arrives as SoapException, whose Code and Detail
            ' properties hold the fault code and the detail element sent with it. A caller that
            ' needs the service's reason should read those rather than only Message.
            Dim results() As Object = Me.Invoke("GetOrderDetails", New Object() {getOrderDetailsRequest})
            Return CType(results(0),GetOrderDetailsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrderDetailsAsync(ByVal getOrderDetailsRequest As GetOrderDetailsRequest)
            Me.GetOrderDetailsAsync(getOrderDetailsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrderDetailsAsync(ByVal getOrderDetailsRequest As GetOrderDetailsRequest, ByVal userState As Object)
            If (Me.GetOrderDetailsOperationCompleted Is Nothing) Then
                Me.GetOrderDetailsOperationCompleted = AddressOf Me.OnGetOrderDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetOrderDetails", New Object() {getOrderDetailsRequest}, Me.GetOrderDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrderDetailsOperationCompleted(ByVal arg As Object)
            ' For GetOrderDetailsAsync, the SoapException that the blocking GetOrderDetails would
            ' throw is delivered through invokeArgs.Error. Cancelled reports whether CancelAsync
            ' stopped the call first.
            If (Not (Me.GetOrderDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrderDetailsCompleted(Me, New GetOrderDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ChangePassword", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassword(ByVal changePasswordRequest As ChangePasswordRequest) As ChangePasswordResponse
            Dim results() As Object = Me.Invoke("ChangePassword", New Object() {changePasswordRequest})
            ' The cast follows the declared return type. Changing ChangePassword's return type
            ' changes both what the serializer builds from the response and what this cast
            ' expects, so the two must stay the same.
            Return CType(results(0),ChangePasswordResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal changePasswordRequest As ChangePasswordRequest)
            Me.ChangePasswordAsync(changePasswordRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangePasswordAsync(ByVal changePasswordRequest As ChangePasswordRequest, ByVal userState As Object)
            If (Me.ChangePasswordOperationCompleted Is Nothing) Then
                Me.ChangePasswordOperationCompleted = AddressOf Me.OnChangePasswordOperationCompleted
            End If
            ' The ChangePasswordAsync request carries whatever ExternalApiHeaderValue holds when
            ' the message is written. This is the same shared header every other operation uses,
            ' so a header change made on another thread in the meantime goes out with this
            ' request.
            Me.InvokeAsync("ChangePassword", New Object() {changePasswordRequest}, Me.ChangePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangePasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangePasswordCompleted(Me, New ChangePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/SuspendFromTrading", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendFromTrading(ByVal suspendFromTradingRequest As SuspendFromTradingRequest) As SuspendFromTradingResponse
            Dim results() As Object = Me.Invoke("SuspendFromTrading", New Object() {suspendFromTradingRequest})
            Return CType(results(0),SuspendFromTradingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuspendFromTradingAsync(ByVal suspendFromTradingRequest As SuspendFromTradingRequest)
            Me.SuspendFromTradingAsync(suspendFromTradingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuspendFromTradingAsync(ByVal suspendFromTradingRequest As SuspendFromTradingRequest, ByVal userState As Object)
            If (Me.SuspendFromTradingOperationCompleted Is Nothing) Then
                Me.SuspendFromTradingOperationCompleted = AddressOf Me.OnSuspendFromTradingOperationCompleted
            End If
            ' Async calls are independent requests. If SuspendFromTradingAsync and
            ' UnsuspendFromTradingAsync are both started, nothing in this proxy decides which
            ' reaches the service first or which completes first. When order matters, start the
            ' second call from the first one's completed event, or use the blocking methods.
            Me.InvokeAsync("SuspendFromTrading", New Object() {suspendFromTradingRequest}, Me.SuspendFromTradingOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuspendFromTradingOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuspendFromTradingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SuspendFromTradingCompleted(Me, New SuspendFromTradingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/UnsuspendFromTrading", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnsuspendFromTrading(ByVal unsuspendFromTradingRequest As UnsuspendFromTradingRequest) As UnsuspendFromTradingResponse
            ' The blocking form gives a strict order. This call returns only after the reply to
            ' UnsuspendFromTrading has been read, so a following call on the same thread starts
            ' after it has finished.
            Dim results() As Object = Me.Invoke("UnsuspendFromTrading", New Object() {unsuspendFromTradingRequest})
            Return CType(results(0),UnsuspendFromTradingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnsuspendFromTradingAsync(ByVal unsuspendFromTradingRequest As UnsuspendFromTradingRequest)
            Me.UnsuspendFromTradingAsync(unsuspendFromTradingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnsuspendFromTradingAsync(ByVal unsuspendFromTradingRequest As UnsuspendFromTradingRequest, ByVal userState As Object)
            If (Me.UnsuspendFromTradingOperationCompleted Is Nothing) Then
                Me.UnsuspendFromTradingOperationCompleted = AddressOf Me.OnUnsuspendFromTradingOperationCompleted
            End If
            Me.InvokeAsync("UnsuspendFromTrading", New Object() {unsuspendFromTradingRequest}, Me.UnsuspendFromTradingOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnsuspendFromTradingOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnsuspendFromTradingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnsuspendFromTradingCompleted(Me, New UnsuspendFromTradingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/SuspendOrders", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendOrders(ByVal suspendOrdersRequest As SuspendOrdersRequest) As SuspendOrdersResponse
            ' SuspendOrders, SuspendAllOrdersOnMarket, SuspendAllOrders and UnsuspendOrders are
            ' four separate operations, each with its own request and response types. The compiler
            ' catches a request of the wrong type, but a wrong operation string shows up only at
            ' runtime.
            Dim results() As Object = Me.Invoke("SuspendOrders", New Object() {suspendOrdersRequest})
            Return CType(results(0),SuspendOrdersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuspendOrdersAsync(ByVal suspendOrdersRequest As SuspendOrdersRequest)
            Me.SuspendOrdersAsync(suspendOrdersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuspendOrdersAsync(ByVal suspendOrdersRequest As SuspendOrdersRequest, ByVal userState As Object)
            If (Me.SuspendOrdersOperationCompleted Is Nothing) Then
                Me.SuspendOrdersOperationCompleted = AddressOf Me.OnSuspendOrdersOperationCompleted
            End If
            Me.InvokeAsync("SuspendOrders", New Object() {suspendOrdersRequest}, Me.SuspendOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuspendOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuspendOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SuspendOrdersCompleted(Me, New SuspendOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/SuspendAllOrdersOnMarket", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SuspendAllOrdersOnMarket(<System.Xml.Serialization.XmlElementAttribute("suspendAllOrdersOnMarket")> ByVal suspendAllOrdersOnMarket1 As SuspendAllOrdersOnMarketRequest) As SuspendAllOrdersOnMarketResponse
            ' The XmlElement attribute fixes the element name as suspendAllOrdersOnMarket, so the
            ' parameter itself can carry the 1 suffix. Without the attribute the request would
            ' carry an element named suspendAllOrdersOnMarket1.
            Dim results() As Object = Me.Invoke("SuspendAllOrdersOnMarket", New Object() {suspendAllOrdersOnMarket1})
            ' The XmlElement attribute on the parameter affects only the request side. The value
            ' cast here is whatever the serializer read from the response element, whose names
            ' follow the method name.
            Return CType(results(0),SuspendAllOrdersOnMarketResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuspendAllOrdersOnMarketAsync(ByVal suspendAllOrdersOnMarket1 As SuspendAllOrdersOnMarketRequest)
            ' This overload's parameter has no XmlElement attribute, yet the request element is
            ' still named suspendAllOrdersOnMarket. InvokeAsync reads the parameter attributes of
            ' the synchronous SuspendAllOrdersOnMarket, which it finds through the operation
            ' string.
            Me.SuspendAllOrdersOnMarketAsync(suspendAllOrdersOnMarket1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuspendAllOrdersOnMarketAsync(ByVal suspendAllOrdersOnMarket1 As SuspendAllOrdersOnMarketRequest, ByVal userState As Object)
            If (Me.SuspendAllOrdersOnMarketOperationCompleted Is Nothing) Then
                Me.SuspendAllOrdersOnMarketOperationCompleted = AddressOf Me.OnSuspendAllOrdersOnMarketOperationCompleted
            End If
            Me.InvokeAsync("SuspendAllOrdersOnMarket", New Object() {suspendAllOrdersOnMarket1}, Me.SuspendAllOrdersOnMarketOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuspendAllOrdersOnMarketOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuspendAllOrdersOnMarketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SuspendAllOrdersOnMarketCompleted(Me, New SuspendAllOrdersOnMarketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/UnsuspendOrders", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnsuspendOrders(ByVal unsuspendOrdersRequest As UnsuspendOrdersRequest) As UnsuspendOrdersResponse
            Dim results() As Object = Me.Invoke("UnsuspendOrders", New Object() {unsuspendOrdersRequest})
            Return CType(results(0),UnsuspendOrdersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnsuspendOrdersAsync(ByVal unsuspendOrdersRequest As UnsuspendOrdersRequest)
            Me.UnsuspendOrdersAsync(unsuspendOrdersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnsuspendOrdersAsync(ByVal unsuspendOrdersRequest As UnsuspendOrdersRequest, ByVal userState As Object)
            If (Me.UnsuspendOrdersOperationCompleted Is Nothing) Then
                Me.UnsuspendOrdersOperationCompleted = AddressOf Me.OnUnsuspendOrdersOperationCompleted
            End If
            ' A call can be cancelled by passing this userState to CancelAsync. By then the
            ' request may already have reached the service, so a cancelled UnsuspendOrders call
            ' does not show whether the service acted on it.
            Me.InvokeAsync("UnsuspendOrders", New Object() {unsuspendOrdersRequest}, Me.UnsuspendOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnsuspendOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnsuspendOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnsuspendOrdersCompleted(Me, New UnsuspendOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/SuspendAllOrders", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function SuspendAllOrders(ByVal suspendAllOrdersRequest As SuspendAllOrdersRequest) As SuspendAllOrdersResponse
            Dim results() As Object = Me.Invoke("SuspendAllOrders", New Object() {suspendAllOrdersRequest})
            Return CType(results(0),SuspendAllOrdersResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SuspendAllOrdersAsync(ByVal suspendAllOrdersRequest As SuspendAllOrdersRequest)
            Me.SuspendAllOrdersAsync(suspendAllOrdersRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SuspendAllOrdersAsync(ByVal suspendAllOrdersRequest As SuspendAllOrdersRequest, ByVal userState As Object)
            If (Me.SuspendAllOrdersOperationCompleted Is Nothing) Then
                Me.SuspendAllOrdersOperationCompleted = AddressOf Me.OnSuspendAllOrdersOperationCompleted
            End If
            Me.InvokeAsync("SuspendAllOrders", New Object() {suspendAllOrdersRequest}, Me.SuspendAllOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnSuspendAllOrdersOperationCompleted(ByVal arg As Object)
            If (Not (Me.SuspendAllOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers of SuspendAllOrdersCompleted should check Error and Cancelled before
                ' using the result, because this callback raises the event for failed and
                ' cancelled calls as well as successful ones.
                RaiseEvent SuspendAllOrdersCompleted(Me, New SuspendAllOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListBlacklistInformation", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListBlacklistInformation(ByVal listBlacklistInformationRequest As ListBlacklistInformationRequest) As ListBlacklistInformationResponse
            Dim results() As Object = Me.Invoke("ListBlacklistInformation", New Object() {listBlacklistInformationRequest})
            Return CType(results(0),ListBlacklistInformationResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ListBlacklistInformationAsync(ByVal listBlacklistInformationRequest As ListBlacklistInformationRequest)
            Me.ListBlacklistInformationAsync(listBlacklistInformationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ListBlacklistInformationAsync(ByVal listBlacklistInformationRequest As ListBlacklistInformationRequest, ByVal userState As Object)
            If (Me.ListBlacklistInformationOperationCompleted Is Nothing) Then
                Me.ListBlacklistInformationOperationCompleted = AddressOf Me.OnListBlacklistInformationOperationCompleted
            End If
            ' Several ListBlacklistInformationAsync calls may be pending together. Their
            ' completions arrive in whatever order the replies finish, not the order the calls
            ' started, and userState is how a handler matches each completion to its call.
            Me.InvokeAsync("ListBlacklistInformation", New Object() {listBlacklistInformationRequest}, Me.ListBlacklistInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnListBlacklistInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListBlacklistInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args are created once and passed to every
                ' ListBlacklistInformationCompleted handler. A handler that changes the response
                ' object changes it for the handlers that run after it.
                RaiseEvent ListBlacklistInformationCompleted(Me, New ListBlacklistInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/RegisterHeartbeat", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function RegisterHeartbeat(ByVal registerHeartbeatRequest As RegisterHeartbeatRequest) As RegisterHeartbeatResponse
            ' Like every blocking method in this class, this one throws on failure rather than
            ' returning an error value. A caller needs a Try block around it to handle
            ' SoapException, WebException and InvalidOperationException.
            Dim results() As Object = Me.Invoke("RegisterHeartbeat", New Object() {registerHeartbeatRequest})
            Return CType(results(0),RegisterHeartbeatResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RegisterHeartbeatAsync(ByVal registerHeartbeatRequest As RegisterHeartbeatRequest)
            Me.RegisterHeartbeatAsync(registerHeartbeatRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RegisterHeartbeatAsync(ByVal registerHeartbeatRequest As RegisterHeartbeatRequest, ByVal userState As Object)
            If (Me.RegisterHeartbeatOperationCompleted Is Nothing) Then
                Me.RegisterHeartbeatOperationCompleted = AddressOf Me.OnRegisterHeartbeatOperationCompleted
            End If
            Me.InvokeAsync("RegisterHeartbeat", New Object() {registerHeartbeatRequest}, Me.RegisterHeartbeatOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterHeartbeatOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterHeartbeatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterHeartbeatCompleted(Me, New RegisterHeartbeatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ChangeHeartbeatRegistration", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeHeartbeatRegistration(ByVal changeHeartbeatRegistrationRequest As ChangeHeartbeatRegistrationRequest) As ChangeHeartbeatRegistrationResponse
            Dim results() As Object = Me.Invoke("ChangeHeartbeatRegistration", New Object() {changeHeartbeatRegistrationRequest})
            Return CType(results(0),ChangeHeartbeatRegistrationResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChangeHeartbeatRegistrationAsync(ByVal changeHeartbeatRegistrationRequest As ChangeHeartbeatRegistrationRequest)
            Me.ChangeHeartbeatRegistrationAsync(changeHeartbeatRegistrationRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChangeHeartbeatRegistrationAsync(ByVal changeHeartbeatRegistrationRequest As ChangeHeartbeatRegistrationRequest, ByVal userState As Object)
            If (Me.ChangeHeartbeatRegistrationOperationCompleted Is Nothing) Then
                Me.ChangeHeartbeatRegistrationOperationCompleted = AddressOf Me.OnChangeHeartbeatRegistrationOperationCompleted
            End If
            ' Starting ChangeHeartbeatRegistrationAsync before a RegisterHeartbeat call has
            ' completed gives no order between the two requests. Start it from the
            ' RegisterHeartbeatCompleted handler if the change must follow the registration.
            Me.InvokeAsync("ChangeHeartbeatRegistration", New Object() {changeHeartbeatRegistrationRequest}, Me.ChangeHeartbeatRegistrationOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangeHeartbeatRegistrationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChangeHeartbeatRegistrationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangeHeartbeatRegistrationCompleted(Me, New ChangeHeartbeatRegistrationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/DeregisterHeartbeat", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function DeregisterHeartbeat(ByVal deregisterHeartbeatRequest As DeregisterHeartbeatRequest) As DeregisterHeartbeatResponse
            Dim results() As Object = Me.Invoke("DeregisterHeartbeat", New Object() {deregisterHeartbeatRequest})
            ' A DeregisterHeartbeat call that throws WebException may still have been processed by
            ' the service, for example when the reply is lost after the request arrived. The
            ' exception alone does not show that the operation failed on the service side.
            Return CType(results(0),DeregisterHeartbeatResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeregisterHeartbeatAsync(ByVal deregisterHeartbeatRequest As DeregisterHeartbeatRequest)
            Me.DeregisterHeartbeatAsync(deregisterHeartbeatRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeregisterHeartbeatAsync(ByVal deregisterHeartbeatRequest As DeregisterHeartbeatRequest, ByVal userState As Object)
            If (Me.DeregisterHeartbeatOperationCompleted Is Nothing) Then
                Me.DeregisterHeartbeatOperationCompleted = AddressOf Me.OnDeregisterHeartbeatOperationCompleted
            End If
            Me.InvokeAsync("DeregisterHeartbeat", New Object() {deregisterHeartbeatRequest}, Me.DeregisterHeartbeatOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeregisterHeartbeatOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeregisterHeartbeatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeregisterHeartbeatCompleted(Me, New DeregisterHeartbeatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/Pulse", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue")>  _
        Public Function Pulse(ByVal pulseRequest As PulseRequest) As PulseResponse
            ' Pulse is an ordinary request and reply like every other operation here. Nothing in
            ' this proxy sends it on a schedule, so any timing the caller needs must come from its
            ' own timer calling Pulse or PulseAsync.
            Dim results() As Object = Me.Invoke("Pulse", New Object() {pulseRequest})
            Return CType(results(0),PulseResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PulseAsync(ByVal pulseRequest As PulseRequest)
            Me.PulseAsync(pulseRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PulseAsync(ByVal pulseRequest As PulseRequest, ByVal userState As Object)
            If (Me.PulseOperationCompleted Is Nothing) Then
                Me.PulseOperationCompleted = AddressOf Me.OnPulseOperationCompleted
            End If
            Me.InvokeAsync("Pulse", New Object() {pulseRequest}, Me.PulseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the context captured by the PulseAsync call it completes. Pulses started
        ''' from different threads can therefore complete on different threads.
        ''' </summary>
        Private Sub OnPulseOperationCompleted(ByVal arg As Object)
            If (Not (Me.PulseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PulseCompleted(Me, New PulseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base CancelAsync is protected, and this shadow makes it public. The call to
            ' cancel is found by matching the userState given when it began, so calls started
            ' through the one-argument overloads cannot be singled out. A cancelled call still
            ' raises its completed event, with Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This decides whether an endpoint counts as local for default credentials. Nothing or an
        ''' empty string returns false. Otherwise the string must be an absolute URI; a relative or
        ''' malformed one makes the Uri constructor throw UriFormatException, which then propagates
        ''' out of the Url setter or the constructor.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' The early return keeps Nothing away from the Uri constructor, which would throw for
            ' it. It also means that a proxy whose current Url is Nothing counts as remote. That
            ' is why the constructor's first Url assignment, made while MyBase.Url is still
            ' Nothing, only stores the URL.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' When the URL names no port, Uri fills in the scheme's default, which is below 1024
            ' for both http and https. An http or https URL without an explicit port, even one
            ' naming localhost, is therefore never counted as local.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other absolute URI ends here with false, including a remote host on a high port
            ' and a file URI, whose host is empty and whose port is -1.
            Return false
        End Function
    End Class
    
End Namespace

' Wraps a read-only SOAP web service for market and event queries as a client class built on
' SoapHttpClientProtocol. Every operation has the same shape: a blocking function that sends the
' request through Invoke and casts the first result, and two Async overloads that start
' InvokeAsync and route completion through a lazily created callback into a typed Completed event.
' The ExternalApiHeaderValue property is state shared by all operations and is sent as a SOAP
' header with each one, so it has to be set before the first call. The constructor, the Url setter
' and the UseDefaultCredentials setter work together through a private flag. That flag lets
' default credentials switched on for a localhost endpoint be dropped again when the URL moves
' elsewhere, unless the caller has chosen the credential setting.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BETDAQ
    
    ''' <summary>
    ''' The binding name and namespace feed the SOAP action and element namespaces used by every
    ''' operation below. The XmlInclude entries register Order arrays and BaseResponse with the
    ''' XmlSerializer, so values of those types can be written and read where a member is declared
    ''' with a more general type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ReadOnlyService", [Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Order())),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseResponse))>  _
    Public Class ReadOnlyService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the header object that every operation sends. It stays Nothing until assigned
        ''' through ExternalApiHeaderValue, and each call reads whatever value is current when it
        ''' starts.
        ''' </summary>
        Private externalApiHeaderValueField As ExternalApiHeader
        
        ''' <summary>
        ''' One completion delegate per operation. Each starts as Nothing, is created on the first
        ''' async call of its operation, and is then reused for every later call rather than
        ''' allocated per request.
        ''' </summary>
        Private ListSelectionsChangedSinceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListTopLevelEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEventSubTreeWithSelectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEventSubTreeNoSelectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMarketInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ListMarketWithdrawalHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPricesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOddsLadderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentSelectionSequenceNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' While this flag is False, the Url setter may switch default credentials off. It becomes
        ''' True on any assignment through UseDefaultCredentials, or in the constructor when the
        ''' configured endpoint is not local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings and is assigned through the shadowed
            ' Url setter below, so the credential check there runs even for this first assignment.
            Me.Url = Global.BFAlerts.My.MySettings.Default.BFAlerts_BETDAQ_ReadOnlyService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which marks the flag True. The next line
                ' must follow it to put the flag back to False; otherwise a later switch to a
                ' remote URL would keep default credentials on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is fixed at True, so later Url changes never
                ' alter UseDefaultCredentials; only direct assignments to that property do.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute on each operation refers to this property by its name as a
        ''' string. Renaming the property therefore breaks header handling at run time, not at
        ''' compile time.
        ''' </summary>
        Public Property ExternalApiHeaderValue() As ExternalApiHeader
            Get
                Return Me.externalApiHeaderValueField
            End Get
            Set
                Me.externalApiHeaderValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows rather than overrides the base Url. Code holding this object through a
        ''' base-class reference sets the base property directly and skips the credential logic in
        ''' this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the setting as explicit and stop any
                    ' later automatic switching.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned only after the check, because the check has to read the old URL from
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment here, even of the value already in place, counts as an explicit choice.
        ''' It disables the automatic switching in the Url setter from then on, apart from the reset
        ''' the constructor makes straight after its own assignment.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set after the base assignment. The constructor relies on this ordering when it
                ' resets the flag immediately after calling this setter.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' There is one Completed event per operation, raised from the matching
        ''' On...OperationCompleted callback. Handlers receive the response, any error, the
        ''' cancelled flag and the userState given to the Async call.
        ''' </summary>
        Public Event ListSelectionsChangedSinceCompleted As ListSelectionsChangedSinceCompletedEventHandler
        
        Public Event ListTopLevelEventsCompleted As ListTopLevelEventsCompletedEventHandler
        
        Public Event GetEventSubTreeWithSelectionsCompleted As GetEventSubTreeWithSelectionsCompletedEventHandler
        
        Public Event GetEventSubTreeNoSelectionsCompleted As GetEventSubTreeNoSelectionsCompletedEventHandler
        
        Public Event GetMarketInformationCompleted As GetMarketInformationCompletedEventHandler
        
        Public Event ListMarketWithdrawalHistoryCompleted As ListMarketWithdrawalHistoryCompletedEventHandler
        
        Public Event GetPricesCompleted As GetPricesCompletedEventHandler
        
        Public Event GetOddsLadderCompleted As GetOddsLadderCompletedEventHandler
        
        Public Event GetCurrentSelectionSequenceNumberCompleted As GetCurrentSelectionSequenceNumberCompletedEventHandler
        
        ''' <summary>
        ''' The SoapHeader attribute attaches ExternalApiHeaderValue to the outgoing message. The
        ''' Wrapped, Literal style wraps the single request object in an element named after the
        ''' operation, in the binding's namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListSelectionsChangedSince", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListSelectionsChangedSince(ByVal listSelectionsChangedSinceRequest As ListSelectionsChangedSinceRequest) As ListSelectionsChangedSinceResponse
            ' Invoke serializes the request, blocks until the reply arrives and returns the
            ' deserialized values. A SOAP fault surfaces here as a thrown SoapException, not as a
            ' response object.
            Dim results() As Object = Me.Invoke("ListSelectionsChangedSince", New Object() {listSelectionsChangedSinceRequest})
            ' The operation has a single return value, so it is element 0. The CType assumes the
            ' reply deserialized to this response type.
            Return CType(results(0),ListSelectionsChangedSinceResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so several calls started this way cannot be told apart by
        ''' state in the event handler.
        ''' </summary>
        Public Overloads Sub ListSelectionsChangedSinceAsync(ByVal listSelectionsChangedSinceRequest As ListSelectionsChangedSinceRequest)
            Me.ListSelectionsChangedSinceAsync(listSelectionsChangedSinceRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request has been started. The outcome arrives only through
        ''' ListSelectionsChangedSinceCompleted, so a handler should be attached before calling.
        ''' </summary>
        Public Overloads Sub ListSelectionsChangedSinceAsync(ByVal listSelectionsChangedSinceRequest As ListSelectionsChangedSinceRequest, ByVal userState As Object)
            ' The callback is created once and then kept, so every later async call of this
            ' operation reuses the same delegate.
            If (Me.ListSelectionsChangedSinceOperationCompleted Is Nothing) Then
                Me.ListSelectionsChangedSinceOperationCompleted = AddressOf Me.OnListSelectionsChangedSinceOperationCompleted
            End If
            ' The base class captures the caller's synchronization context here and posts the
            ' stored callback through it when the reply arrives. In a UI application this raises
            ' the event on the thread that started the call.
            Me.InvokeAsync("ListSelectionsChangedSince", New Object() {listSelectionsChangedSinceRequest}, Me.ListSelectionsChangedSinceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class as a plain Object and
        ''' re-raises its contents as this operation's typed event.
        ''' </summary>
        Private Sub OnListSelectionsChangedSinceOperationCompleted(ByVal arg As Object)
            ' ListSelectionsChangedSinceCompletedEvent is the hidden delegate field VB creates for
            ' the event. Testing it skips building event arguments when no handler is attached; in
            ' that case the result of the call is simply discarded.
            If (Not (Me.ListSelectionsChangedSinceCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always delivering InvokeCompletedEventArgs to
                ' this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' call therefore reaches handlers as a non-Nothing Error, not as an exception
                ' thrown on this thread.
                RaiseEvent ListSelectionsChangedSinceCompleted(Me, New ListSelectionsChangedSinceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListTopLevelEvents", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListTopLevelEvents(ByVal listTopLevelEventsRequest As ListTopLevelEventsRequest) As ListTopLevelEventsResponse
            ' A transport failure, such as an unreachable host, is thrown from Invoke as a
            ' WebException before any cast of the result happens.
            Dim results() As Object = Me.Invoke("ListTopLevelEvents", New Object() {listTopLevelEventsRequest})
            Return CType(results(0),ListTopLevelEventsResponse)
        End Function
        
        Public Overloads Sub ListTopLevelEventsAsync(ByVal listTopLevelEventsRequest As ListTopLevelEventsRequest)
            ' Equivalent to calling the two-argument overload with Nothing as the state.
            Me.ListTopLevelEventsAsync(listTopLevelEventsRequest, Nothing)
        End Sub
        
        Public Overloads Sub ListTopLevelEventsAsync(ByVal listTopLevelEventsRequest As ListTopLevelEventsRequest, ByVal userState As Object)
            If (Me.ListTopLevelEventsOperationCompleted Is Nothing) Then
                Me.ListTopLevelEventsOperationCompleted = AddressOf Me.OnListTopLevelEventsOperationCompleted
            End If
            ' Several calls of this operation may be in flight at once. They share one callback
            ' and are told apart only by the userState each one carries.
            Me.InvokeAsync("ListTopLevelEvents", New Object() {listTopLevelEventsRequest}, Me.ListTopLevelEventsOperationCompleted, userState)
        End Sub
        
        Private Sub OnListTopLevelEventsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the finished call's response and any error are discarded.
            If (Not (Me.ListTopLevelEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ListTopLevelEventsCompleted(Me, New ListTopLevelEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request pattern as the operations above, with ExternalApiHeaderValue sent as the
        ''' header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetEventSubTreeWithSelections", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEventSubTreeWithSelections(ByVal getEventSubTreeWithSelectionsRequest As GetEventSubTreeWithSelectionsRequest) As GetEventSubTreeWithSelectionsResponse
            Dim results() As Object = Me.Invoke("GetEventSubTreeWithSelections", New Object() {getEventSubTreeWithSelectionsRequest})
            ' If the response element is missing, the cast yields Nothing rather than throwing, so
            ' callers should check before using the result.
            Return CType(results(0),GetEventSubTreeWithSelectionsResponse)
        End Function
        
        Public Overloads Sub GetEventSubTreeWithSelectionsAsync(ByVal getEventSubTreeWithSelectionsRequest As GetEventSubTreeWithSelectionsRequest)
            Me.GetEventSubTreeWithSelectionsAsync(getEventSubTreeWithSelectionsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged in
        ''' GetEventSubTreeWithSelectionsCompletedEventArgs, and it is the key CancelAsync uses to
        ''' stop this particular call.
        ''' </summary>
        Public Overloads Sub GetEventSubTreeWithSelectionsAsync(ByVal getEventSubTreeWithSelectionsRequest As GetEventSubTreeWithSelectionsRequest, ByVal userState As Object)
            If (Me.GetEventSubTreeWithSelectionsOperationCompleted Is Nothing) Then
                Me.GetEventSubTreeWithSelectionsOperationCompleted = AddressOf Me.OnGetEventSubTreeWithSelectionsOperationCompleted
            End If
            Me.InvokeAsync("GetEventSubTreeWithSelections", New Object() {getEventSubTreeWithSelectionsRequest}, Me.GetEventSubTreeWithSelectionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEventSubTreeWithSelectionsOperationCompleted(ByVal arg As Object)
            ' Checked on the thread the callback was posted to, so a handler removed before the
            ' reply arrives is not called.
            If (Not (Me.GetEventSubTreeWithSelectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEventSubTreeWithSelectionsCompleted(Me, New GetEventSubTreeWithSelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from GetEventSubTreeWithSelections only in the SOAP action, the operation name
        ''' and the request and response types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetEventSubTreeNoSelections", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEventSubTreeNoSelections(ByVal getEventSubTreeNoSelectionsRequest As GetEventSubTreeNoSelectionsRequest) As GetEventSubTreeNoSelectionsResponse
            ' The operation name passed to Invoke must match a method carrying the
            ' SoapDocumentMethod attribute, because the base class finds the method's
            ' serialization metadata by that name.
            Dim results() As Object = Me.Invoke("GetEventSubTreeNoSelections", New Object() {getEventSubTreeNoSelectionsRequest})
            Return CType(results(0),GetEventSubTreeNoSelectionsResponse)
        End Function
        
        Public Overloads Sub GetEventSubTreeNoSelectionsAsync(ByVal getEventSubTreeNoSelectionsRequest As GetEventSubTreeNoSelectionsRequest)
            Me.GetEventSubTreeNoSelectionsAsync(getEventSubTreeNoSelectionsRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetEventSubTreeNoSelectionsAsync(ByVal getEventSubTreeNoSelectionsRequest As GetEventSubTreeNoSelectionsRequest, ByVal userState As Object)
            ' Each operation keeps its own callback field, so starting one operation never
            ' replaces the callback used by another.
            If (Me.GetEventSubTreeNoSelectionsOperationCompleted Is Nothing) Then
                Me.GetEventSubTreeNoSelectionsOperationCompleted = AddressOf Me.OnGetEventSubTreeNoSelectionsOperationCompleted
            End If
            Me.InvokeAsync("GetEventSubTreeNoSelections", New Object() {getEventSubTreeNoSelectionsRequest}, Me.GetEventSubTreeNoSelectionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEventSubTreeNoSelectionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEventSubTreeNoSelectionsCompletedEvent) Is Nothing) Then
                ' The cast does not check the type; InvokeAsync is the only place that supplies
                ' this argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEventSubTreeNoSelectionsCompleted(Me, New GetEventSubTreeNoSelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call: it ties up the calling thread until the reply arrives or the timeout
        ''' inherited from the base class expires.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetMarketInformation", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMarketInformation(ByVal getMarketInformationRequest As GetMarketInformationRequest) As GetMarketInformationResponse
            Dim results() As Object = Me.Invoke("GetMarketInformation", New Object() {getMarketInformationRequest})
            ' Element 0 holds the wrapped response, deserialized as GetMarketInformationResponse.
            Return CType(results(0),GetMarketInformationResponse)
        End Function
        
        Public Overloads Sub GetMarketInformationAsync(ByVal getMarketInformationRequest As GetMarketInformationRequest)
            Me.GetMarketInformationAsync(getMarketInformationRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetMarketInformationAsync(ByVal getMarketInformationRequest As GetMarketInformationRequest, ByVal userState As Object)
            If (Me.GetMarketInformationOperationCompleted Is Nothing) Then
                Me.GetMarketInformationOperationCompleted = AddressOf Me.OnGetMarketInformationOperationCompleted
            End If
            ' The request array is built fresh for each call, so the same request object can be
            ' passed to several calls without them sharing an argument array.
            Me.InvokeAsync("GetMarketInformation", New Object() {getMarketInformationRequest}, Me.GetMarketInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMarketInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMarketInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments object is created per completion, so handlers can keep it
                ' without it being overwritten by later calls.
                RaiseEvent GetMarketInformationCompleted(Me, New GetMarketInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/ListMarketWithdrawalHistory", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMarketWithdrawalHistory(ByVal listMarketWithdrawalHistoryRequest As ListMarketWithdrawalHistoryRequest) As ListMarketWithdrawalHistoryResponse
            ' The header value is read at call time, so a change to ExternalApiHeaderValue applies
            ' from the next call onward.
            Dim results() As Object = Me.Invoke("ListMarketWithdrawalHistory", New Object() {listMarketWithdrawalHistoryRequest})
            Return CType(results(0),ListMarketWithdrawalHistoryResponse)
        End Function
        
        Public Overloads Sub ListMarketWithdrawalHistoryAsync(ByVal listMarketWithdrawalHistoryRequest As ListMarketWithdrawalHistoryRequest)
            Me.ListMarketWithdrawalHistoryAsync(listMarketWithdrawalHistoryRequest, Nothing)
        End Sub
        
        Public Overloads Sub ListMarketWithdrawalHistoryAsync(ByVal listMarketWithdrawalHistoryRequest As ListMarketWithdrawalHistoryRequest, ByVal userState As Object)
            If (Me.ListMarketWithdrawalHistoryOperationCompleted Is Nothing) Then
                ' Set only the first time; any later call finds the delegate already in place.
                Me.ListMarketWithdrawalHistoryOperationCompleted = AddressOf Me.OnListMarketWithdrawalHistoryOperationCompleted
            End If
            Me.InvokeAsync("ListMarketWithdrawalHistory", New Object() {listMarketWithdrawalHistoryRequest}, Me.ListMarketWithdrawalHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnListMarketWithdrawalHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ListMarketWithdrawalHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the captured synchronization context, not on the thread that
                ' received the reply.
                RaiseEvent ListMarketWithdrawalHistoryCompleted(Me, New ListMarketWithdrawalHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetPrices", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrices(ByVal getPricesRequest As GetPricesRequest) As GetPricesResponse
            ' Blocks until the price reply is deserialized. Any error is thrown to the caller
            ' rather than returned.
            Dim results() As Object = Me.Invoke("GetPrices", New Object() {getPricesRequest})
            Return CType(results(0),GetPricesResponse)
        End Function
        
        Public Overloads Sub GetPricesAsync(ByVal getPricesRequest As GetPricesRequest)
            Me.GetPricesAsync(getPricesRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetPricesAsync(ByVal getPricesRequest As GetPricesRequest, ByVal userState As Object)
            ' The same lazy setup as the other operations, so the first GetPricesAsync call pays
            ' for creating the delegate.
            If (Me.GetPricesOperationCompleted Is Nothing) Then
                Me.GetPricesOperationCompleted = AddressOf Me.OnGetPricesOperationCompleted
            End If
            Me.InvokeAsync("GetPrices", New Object() {getPricesRequest}, Me.GetPricesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPricesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPricesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call still raises this event, with Cancelled set, when a handler is
                ' attached.
                RaiseEvent GetPricesCompleted(Me, New GetPricesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetOddsLadder", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOddsLadder(ByVal getOddsLadderRequest As GetOddsLadderRequest) As GetOddsLadderResponse
            ' The request is wrapped in a GetOddsLadder element under the binding's namespace
            ' before it is sent.
            Dim results() As Object = Me.Invoke("GetOddsLadder", New Object() {getOddsLadderRequest})
            Return CType(results(0),GetOddsLadderResponse)
        End Function
        
        Public Overloads Sub GetOddsLadderAsync(ByVal getOddsLadderRequest As GetOddsLadderRequest)
            Me.GetOddsLadderAsync(getOddsLadderRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetOddsLadderAsync(ByVal getOddsLadderRequest As GetOddsLadderRequest, ByVal userState As Object)
            If (Me.GetOddsLadderOperationCompleted Is Nothing) Then
                Me.GetOddsLadderOperationCompleted = AddressOf Me.OnGetOddsLadderOperationCompleted
            End If
            ' It is the userState given here, not the request object, that identifies this call to
            ' CancelAsync.
            Me.InvokeAsync("GetOddsLadder", New Object() {getOddsLadderRequest}, Me.GetOddsLadderOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOddsLadderOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOddsLadderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error and Cancelled before reading the result from these
                ' arguments.
                RaiseEvent GetOddsLadderCompleted(Me, New GetOddsLadderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("ExternalApiHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.GlobalBettingExchange.com/ExternalAPI/GetCurrentSelectionSequenceNumber", RequestNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", ResponseNamespace:="http://www.GlobalBettingExchange.com/ExternalAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentSelectionSequenceNumber(ByVal getCurrentSelectionSequenceNumberRequest As GetCurrentSelectionSequenceNumberRequest) As GetCurrentSelectionSequenceNumberResponse
            ' Follows the same Invoke-and-cast path as the other blocking operations.
            Dim results() As Object = Me.Invoke("GetCurrentSelectionSequenceNumber", New Object() {getCurrentSelectionSequenceNumberRequest})
            Return CType(results(0),GetCurrentSelectionSequenceNumberResponse)
        End Function
        
        Public Overloads Sub GetCurrentSelectionSequenceNumberAsync(ByVal getCurrentSelectionSequenceNumberRequest As GetCurrentSelectionSequenceNumberRequest)
            Me.GetCurrentSelectionSequenceNumberAsync(getCurrentSelectionSequenceNumberRequest, Nothing)
        End Sub
        
        Public Overloads Sub GetCurrentSelectionSequenceNumberAsync(ByVal getCurrentSelectionSequenceNumberRequest As GetCurrentSelectionSequenceNumberRequest, ByVal userState As Object)
            If (Me.GetCurrentSelectionSequenceNumberOperationCompleted Is Nothing) Then
                Me.GetCurrentSelectionSequenceNumberOperationCompleted = AddressOf Me.OnGetCurrentSelectionSequenceNumberOperationCompleted
            End If
            ' Passes the stored callback, so the completion runs
            ' OnGetCurrentSelectionSequenceNumberOperationCompleted.
            Me.InvokeAsync("GetCurrentSelectionSequenceNumber", New Object() {getCurrentSelectionSequenceNumberRequest}, Me.GetCurrentSelectionSequenceNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCurrentSelectionSequenceNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCurrentSelectionSequenceNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached, for the same reason as the other
                ' completion callbacks.
                RaiseEvent GetCurrentSelectionSequenceNumberCompleted(Me, New GetCurrentSelectionSequenceNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Stops the pending async call that was started with this same userState object. Calls
        ''' started through the single-argument Async overloads carry Nothing as their state.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before any parsing, because the Uri constructor would throw on
            ' it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw UriFormatException,
            ' which propagates out of the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other parsed URL counts as not local, so the Url setter may drop default
            ' credentials when moving to it.
            Return false
        End Function
    End Class
    
End Namespace

' Acts as a typed client proxy for a SOAP web service. Each remote operation has a blocking method
' that sends one request object and returns its typed response, and two Async overloads that start
' the same call without waiting. A private handler for each operation turns the inherited
' completion callback into a public event. All traffic goes through Invoke and InvokeAsync,
' inherited from SoapHttpClientProtocol and driven by the SOAP attributes on each method. Every
' call shares the endpoint URL, loaded from application settings in the constructor, and a flag
' that controls whether a URL change may switch default credentials off.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BFExchangeService
    
    ''' <summary>
    ''' The XmlInclude entries register APIRequest and APIResponse with the XML serializer, so it
    ''' can handle objects of those types where the declared type differs from the runtime one. The
    ''' binding attribute names the SOAP binding and its target namespace, which each method
    ''' attribute below repeats for its request and response elements. The designer category keeps
    ''' the class opened as code rather than in a visual designer. DebuggerStepThrough makes the
    ''' debugger step over these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIResponse)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BFExchangeService", [Namespace]:="http://www.betfair.com/publicapi/v5/BFExchangeService/")>  _
    Public Class BFExchangeService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation owns one SendOrPostCallback field like this one. It stays Nothing until
        ''' the first Async call for that operation, which stores a delegate to the matching private
        ''' On...OperationCompleted handler; later calls reuse the same delegate. InvokeAsync hands
        ''' the delegate to the base class, which calls it once the request has finished, failed or
        ''' been cancelled.
        ''' </summary>
        Private getSilksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSilksV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountFundsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private heartbeatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelBetsByMarketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private placeBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketPricesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Compressed in this field name and the next two only mirrors the operation names; these
        ''' fields are created and used exactly like the others.
        ''' </summary>
        Private getCompleteMarketPricesCompressedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketTradedVolumeCompressedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketPricesCompressedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAllMarketsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getInPlayMarketsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPrivateMarketsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCurrentBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCurrentBetsLiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMUBetsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMUBetsLiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDetailAvailableMktDepthOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketTradedVolumeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBetHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAccountStatementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getMarketProfitAndLossOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCouponOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBetLiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of 30 callback fields, one for each operation, matching the 30 events declared
        ''' below. Adding an operation needs a field, an event, a blocking method, two Async
        ''' overloads and a completion handler, all using the same operation name.
        ''' </summary>
        Private getBetMatchesLiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen on purpose. The Url setter turns
        ''' default credentials off automatically only while this is False, so an explicit choice by
        ''' the caller survives later URL changes. Only the constructor ever sets it to False, and
        ''' only when the configured endpoint counts as local.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Points the proxy at the endpoint stored in application settings, then sets up credential
        ''' handling from that URL. A local endpoint (host localhost on port 1024 or higher) gets
        ''' default credentials turned on but recorded as automatic. Any other endpoint keeps the
        ''' base credential setting and marks it explicit, so later Url changes leave it alone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not the base property
            ' directly. At this point the flag still has its field default of False, so the
            ' setter's outcome depends only on the old base URL and the settings value.
            Me.Url = My.MySettings.Default.BFAlerts_BFExchangeService_BFExchangeService
            ' The test reads the URL just stored, so it reflects the application settings value.
            ' Changing the setting moves the endpoint without touching this code.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowed UseDefaultCredentials setter, which also sets the flag
                ' to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Must follow the assignment above: it undoes the flag that setter just raised, so
                ' a later move to a non-local URL can still turn default credentials off. Swapping
                ' the two lines would leave the flag True and disable that reset for the life of
                ' the instance.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the base value of UseDefaultCredentials is kept.
                ' Marking it explicit means the Url setter will never clear it, whatever URL is
                ' assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides the base Url. This logic therefore runs only when the
        ''' property is reached through a variable typed as this class; access through a
        ''' SoapHttpClientProtocol reference goes straight to the base property and skips the
        ''' credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three checks hold: the current URL
                ' is local, credentials were set automatically, and the new URL is not local.
                ' Example: the constructor loaded a localhost URL on port 8080, leaving the flag
                ' False, and the caller then assigns a remote host on port 80. The first and third
                ' checks are true and the flag is False, so UseDefaultCredentials becomes False. A
                ' move from one local URL to another, or any move after an explicit credential
                ' assignment, leaves it unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag is not marked explicit. Going through
                    ' Me.UseDefaultCredentials would set the flag True and stop any later
                    ' automatic reset.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above reads MyBase.Url before this assignment, so it compares the old
                ' endpoint with the new value. Moving this line above the check would test the new
                ' URL twice.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that every assignment made through this class counts as an
        ''' explicit choice. Reading it just returns the base value, and assignments through a
        ''' base-class reference do not touch the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once True, the flag stays True, because only the constructor assigns False. From
                ' then on the Url setter never clears default credentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' One event per operation, raised from the matching On...OperationCompleted handler after
        ''' an Async call finishes. Visual Basic backs each event with a hidden field named after it
        ''' plus Event, such as getSilksCompletedEvent. The handlers test that field for Nothing to
        ''' learn whether anyone has subscribed.
        ''' </summary>
        Public Event getSilksCompleted As getSilksCompletedEventHandler
        
        Public Event getSilksV2Completed As getSilksV2CompletedEventHandler
        
        Public Event getAccountFundsCompleted As getAccountFundsCompletedEventHandler
        
        Public Event heartbeatCompleted As heartbeatCompletedEventHandler
        
        Public Event cancelBetsCompleted As cancelBetsCompletedEventHandler
        
        Public Event cancelBetsByMarketCompleted As cancelBetsByMarketCompletedEventHandler
        
        Public Event updateBetsCompleted As updateBetsCompletedEventHandler
        
        Public Event placeBetsCompleted As placeBetsCompletedEventHandler
        
        Public Event getMarketCompleted As getMarketCompletedEventHandler
        
        Public Event getMarketInfoCompleted As getMarketInfoCompletedEventHandler
        
        Public Event getMarketPricesCompleted As getMarketPricesCompletedEventHandler
        
        Public Event getCompleteMarketPricesCompressedCompleted As getCompleteMarketPricesCompressedCompletedEventHandler
        
        Public Event getMarketTradedVolumeCompressedCompleted As getMarketTradedVolumeCompressedCompletedEventHandler
        
        Public Event getMarketPricesCompressedCompleted As getMarketPricesCompressedCompletedEventHandler
        
        Public Event getAllMarketsCompleted As getAllMarketsCompletedEventHandler
        
        Public Event getInPlayMarketsCompleted As getInPlayMarketsCompletedEventHandler
        
        Public Event getPrivateMarketsCompleted As getPrivateMarketsCompletedEventHandler
        
        Public Event getCurrentBetsCompleted As getCurrentBetsCompletedEventHandler
        
        Public Event getCurrentBetsLiteCompleted As getCurrentBetsLiteCompletedEventHandler
        
        Public Event getMUBetsCompleted As getMUBetsCompletedEventHandler
        
        Public Event getMUBetsLiteCompleted As getMUBetsLiteCompletedEventHandler
        
        Public Event getDetailAvailableMktDepthCompleted As getDetailAvailableMktDepthCompletedEventHandler
        
        Public Event getMarketTradedVolumeCompleted As getMarketTradedVolumeCompletedEventHandler
        
        Public Event getBetHistoryCompleted As getBetHistoryCompletedEventHandler
        
        Public Event getAccountStatementCompleted As getAccountStatementCompletedEventHandler
        
        Public Event getMarketProfitAndLossCompleted As getMarketProfitAndLossCompletedEventHandler
        
        Public Event getBetCompleted As getBetCompletedEventHandler
        
        Public Event getCouponCompleted As getCouponCompletedEventHandler
        
        Public Event getBetLiteCompleted As getBetLiteCompletedEventHandler
        
        Public Event getBetMatchesLiteCompleted As getBetMatchesLiteCompletedEventHandler
        
        ''' <summary>
        ''' Sends the getSilks operation and waits for the reply. The attribute selects
        ''' document/literal, wrapped style: the request object is written as an element named after
        ''' the parameter, inside a wrapper element named getSilks. The answer is read from a child
        ''' element named Result, which may be nil. The string passed to Invoke must equal this
        ''' method's name, because the base class finds the method's SOAP metadata by looking that
        ''' name up on the class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSilks", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSilks(ByVal request As GetSilksReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetSilksResp
            ' Invoke blocks until the reply arrives or the Timeout elapses. A SOAP fault surfaces
            ' as a SoapException and transport problems as a WebException, both thrown straight to
            ' the caller. On success it returns the deserialized values as an array, with the
            ' return value first.
            Dim results() As Object = Me.Invoke("getSilks", New Object() {request})
            ' results(0) holds the Result element. Because that element is declared nullable, a
            ' nil or absent Result gives Nothing here, so callers must check the response before
            ' using it.
            Return CType(results(0),GetSilksResp)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no state object. It forwards Nothing as userState, so
        ''' CancelAsync has no distinct state object with which to single out this call.
        ''' </summary>
        Public Overloads Sub getSilksAsync(ByVal request As GetSilksReq)
            Me.getSilksAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getSilksAsync(ByVal request As GetSilksReq, ByVal userState As Object)
            ' The completion delegate is created only on the first async call for this operation
            ' and then cached in the field. Repeated calls reuse it instead of allocating a new
            ' delegate each time.
            If (Me.getSilksOperationCompleted Is Nothing) Then
                Me.getSilksOperationCompleted = AddressOf Me.OngetSilksOperationCompleted
            End If
            ' Returns at once. The base class sends the request in the background and, when it
            ' completes, fails or is cancelled, posts an InvokeCompletedEventArgs to the cached
            ' callback. The post goes through the synchronization context captured here, so in a
            ' Windows Forms application the event is raised on the thread that started the call.
            Me.InvokeAsync("getSilks", New Object() {request}, Me.getSilksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context with the arguments built by the base class. Nothing is
        ''' thrown here: an exception from the call travels in Error, a cancellation shows in
        ''' Cancelled, and both are passed on to subscribers unchanged.
        ''' </summary>
        Private Sub OngetSilksOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion, including any error, is dropped without notice.
            ' The check also avoids building event arguments that no one would read.
            If (Not (Me.getSilksCompletedEvent) Is Nothing) Then
                ' The base class delivers an InvokeCompletedEventArgs as the callback state, so
                ' the cast matches. It exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the Results array whole, together with the error, the cancellation flag
                ' and the caller's state object, in that order. Subscribers receive this proxy as
                ' the sender.
                RaiseEvent getSilksCompleted(Me, New getSilksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation from getSilks with its own GetSilksV2Req and GetSilksV2Resp types.
        ''' The name getSilksV2 appears in the attribute, in Invoke and in InvokeAsync, and every
        ''' occurrence must keep matching this method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSilksV2", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSilksV2(ByVal request As GetSilksV2Req) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetSilksV2Resp
            Dim results() As Object = Me.Invoke("getSilksV2", New Object() {request})
            Return CType(results(0),GetSilksV2Resp)
        End Function
        
        Public Overloads Sub getSilksV2Async(ByVal request As GetSilksV2Req)
            Me.getSilksV2Async(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, handler and event. Completions of getSilks and getSilksV2
        ''' therefore never mix, even when both are outstanding at the same time.
        ''' </summary>
        Public Overloads Sub getSilksV2Async(ByVal request As GetSilksV2Req, ByVal userState As Object)
            If (Me.getSilksV2OperationCompleted Is Nothing) Then
                Me.getSilksV2OperationCompleted = AddressOf Me.OngetSilksV2OperationCompleted
            End If
            Me.InvokeAsync("getSilksV2", New Object() {request}, Me.getSilksV2OperationCompleted, userState)
        End Sub
        
        Private Sub OngetSilksV2OperationCompleted(ByVal arg As Object)
            If (Not (Me.getSilksV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSilksV2Completed(Me, New getSilksV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking round trip for getAccountFunds. As with every operation here, the Result
        ''' element is nullable, so a reply without a Result returns Nothing instead of raising an
        ''' error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAccountFunds", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAccountFunds(ByVal request As GetAccountFundsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetAccountFundsResp
            Dim results() As Object = Me.Invoke("getAccountFunds", New Object() {request})
            Return CType(results(0),GetAccountFundsResp)
        End Function
        
        ''' <summary>
        ''' Same as calling the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getAccountFundsAsync(ByVal request As GetAccountFundsReq)
            Me.getAccountFundsAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getAccountFundsAsync(ByVal request As GetAccountFundsReq, ByVal userState As Object)
            If (Me.getAccountFundsOperationCompleted Is Nothing) Then
                Me.getAccountFundsOperationCompleted = AddressOf Me.OngetAccountFundsOperationCompleted
            End If
            Me.InvokeAsync("getAccountFunds", New Object() {request}, Me.getAccountFundsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class only after the call has ended. The response object is not read
        ''' here; it stays inside the Results array handed to the event arguments.
        ''' </summary>
        Private Sub OngetAccountFundsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAccountFundsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAccountFundsCompleted(Me, New getAccountFundsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Request and response use HeartbeatReq and HeartbeatResp. Nothing in this class schedules
        ''' repeated calls, so any periodic use has to be driven by the caller, either through this
        ''' blocking method or through heartbeatAsync.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("heartbeat", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function heartbeat(ByVal request As HeartbeatReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> HeartbeatResp
            Dim results() As Object = Me.Invoke("heartbeat", New Object() {request})
            Return CType(results(0),HeartbeatResp)
        End Function
        
        Public Overloads Sub heartbeatAsync(ByVal request As HeartbeatReq)
            Me.heartbeatAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub heartbeatAsync(ByVal request As HeartbeatReq, ByVal userState As Object)
            If (Me.heartbeatOperationCompleted Is Nothing) Then
                Me.heartbeatOperationCompleted = AddressOf Me.OnheartbeatOperationCompleted
            End If
            ' Any exception from the background call, including a timeout, reaches subscribers of
            ' heartbeatCompleted through Error. It is never thrown on the caller's thread.
            Me.InvokeAsync("heartbeat", New Object() {request}, Me.heartbeatOperationCompleted, userState)
        End Sub
        
        Private Sub OnheartbeatOperationCompleted(ByVal arg As Object)
            If (Not (Me.heartbeatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent heartbeatCompleted(Me, New heartbeatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One blocking round trip with no retry. An exception from Invoke reaches the caller
        ''' unchanged, and the cast below runs only when a reply has been deserialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("cancelBets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cancelBets(ByVal request As CancelBetsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> CancelBetsResp
            Dim results() As Object = Me.Invoke("cancelBets", New Object() {request})
            Return CType(results(0),CancelBetsResp)
        End Function
        
        Public Overloads Sub cancelBetsAsync(ByVal request As CancelBetsReq)
            Me.cancelBetsAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub cancelBetsAsync(ByVal request As CancelBetsReq, ByVal userState As Object)
            If (Me.cancelBetsOperationCompleted Is Nothing) Then
                Me.cancelBetsOperationCompleted = AddressOf Me.OncancelBetsOperationCompleted
            End If
            ' userState is kept with the pending call and handed back in the event arguments.
            ' CancelAsync matches on this same object, so concurrent cancelBets calls that must be
            ' cancelled separately need distinct non-null states.
            Me.InvokeAsync("cancelBets", New Object() {request}, Me.cancelBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancelBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelBetsCompleted(Me, New cancelBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Targets the cancelBetsByMarket operation with CancelBetsByMarketReq. Apart from its
        ''' types and name, the wire shape is the same wrapped literal form as cancelBets.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("cancelBetsByMarket", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cancelBetsByMarket(ByVal request As CancelBetsByMarketReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> CancelBetsByMarketResp
            Dim results() As Object = Me.Invoke("cancelBetsByMarket", New Object() {request})
            Return CType(results(0),CancelBetsByMarketResp)
        End Function
        
        Public Overloads Sub cancelBetsByMarketAsync(ByVal request As CancelBetsByMarketReq)
            Me.cancelBetsByMarketAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own delegate on first use. The field is filled once and never reset, so the
        ''' handler stays bound to this instance.
        ''' </summary>
        Public Overloads Sub cancelBetsByMarketAsync(ByVal request As CancelBetsByMarketReq, ByVal userState As Object)
            If (Me.cancelBetsByMarketOperationCompleted Is Nothing) Then
                Me.cancelBetsByMarketOperationCompleted = AddressOf Me.OncancelBetsByMarketOperationCompleted
            End If
            Me.InvokeAsync("cancelBetsByMarket", New Object() {request}, Me.cancelBetsByMarketOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelBetsByMarketOperationCompleted(ByVal arg As Object)
            If (Not (Me.cancelBetsByMarketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelBetsByMarketCompleted(Me, New cancelBetsByMarketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for updateBets. Concurrent calls from several threads share this
        ''' instance's Url, credentials and Timeout, which the call reads when it is made.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("updateBets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function updateBets(ByVal request As UpdateBetsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> UpdateBetsResp
            Dim results() As Object = Me.Invoke("updateBets", New Object() {request})
            Return CType(results(0),UpdateBetsResp)
        End Function
        
        Public Overloads Sub updateBetsAsync(ByVal request As UpdateBetsReq)
            Me.updateBetsAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub updateBetsAsync(ByVal request As UpdateBetsReq, ByVal userState As Object)
            If (Me.updateBetsOperationCompleted Is Nothing) Then
                Me.updateBetsOperationCompleted = AddressOf Me.OnupdateBetsOperationCompleted
            End If
            ' Starts updateBets in the background; the caller's thread is not blocked while the
            ' reply is awaited.
            Me.InvokeAsync("updateBets", New Object() {request}, Me.updateBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.updateBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateBetsCompleted(Me, New updateBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends placeBets and returns PlaceBetsResp, or Nothing when the reply has a nil Result.
        ''' This code does not inspect the response, so any per-item outcome has to be read from the
        ''' returned object by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("placeBets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function placeBets(ByVal request As PlaceBetsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> PlaceBetsResp
            Dim results() As Object = Me.Invoke("placeBets", New Object() {request})
            Return CType(results(0),PlaceBetsResp)
        End Function
        
        Public Overloads Sub placeBetsAsync(ByVal request As PlaceBetsReq)
            Me.placeBetsAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' When several placeBets calls run at once, the userState passed here is the only value in
        ''' the completion arguments that links each completion back to its call.
        ''' </summary>
        Public Overloads Sub placeBetsAsync(ByVal request As PlaceBetsReq, ByVal userState As Object)
            If (Me.placeBetsOperationCompleted Is Nothing) Then
                Me.placeBetsOperationCompleted = AddressOf Me.OnplaceBetsOperationCompleted
            End If
            Me.InvokeAsync("placeBets", New Object() {request}, Me.placeBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OnplaceBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.placeBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent placeBetsCompleted(Me, New placeBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getMarket call. It follows the same attribute-driven serialization as the
        ''' others, and changing the parameter name would change the name of the request element on
        ''' the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarket", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarket(ByVal request As GetMarketReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketResp
            Dim results() As Object = Me.Invoke("getMarket", New Object() {request})
            Return CType(results(0),GetMarketResp)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument form with no state object.
        ''' </summary>
        Public Overloads Sub getMarketAsync(ByVal request As GetMarketReq)
            Me.getMarketAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getMarketAsync(ByVal request As GetMarketReq, ByVal userState As Object)
            If (Me.getMarketOperationCompleted Is Nothing) Then
                Me.getMarketOperationCompleted = AddressOf Me.OngetMarketOperationCompleted
            End If
            Me.InvokeAsync("getMarket", New Object() {request}, Me.getMarketOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketCompleted(Me, New getMarketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getMarketInfo uses its own GetMarketInfoReq and GetMarketInfoResp types. Apart from the
        ''' types and the operation name, the method has the same shape as getMarket.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarketInfo", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarketInfo(ByVal request As GetMarketInfoReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketInfoResp
            Dim results() As Object = Me.Invoke("getMarketInfo", New Object() {request})
            Return CType(results(0),GetMarketInfoResp)
        End Function
        
        Public Overloads Sub getMarketInfoAsync(ByVal request As GetMarketInfoReq)
            Me.getMarketInfoAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call fills the field with a delegate to OngetMarketInfoOperationCompleted;
        ''' from then on the test is false and the stored delegate is reused.
        ''' </summary>
        Public Overloads Sub getMarketInfoAsync(ByVal request As GetMarketInfoReq, ByVal userState As Object)
            If (Me.getMarketInfoOperationCompleted Is Nothing) Then
                Me.getMarketInfoOperationCompleted = AddressOf Me.OngetMarketInfoOperationCompleted
            End If
            Me.InvokeAsync("getMarketInfo", New Object() {request}, Me.getMarketInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketInfoCompleted(Me, New getMarketInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getMarketPrices call. Exceptions from Invoke are not caught here, so a fault or
        ''' a timeout ends the call with no response object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarketPrices", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarketPrices(ByVal request As GetMarketPricesReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketPricesResp
            Dim results() As Object = Me.Invoke("getMarketPrices", New Object() {request})
            Return CType(results(0),GetMarketPricesResp)
        End Function
        
        Public Overloads Sub getMarketPricesAsync(ByVal request As GetMarketPricesReq)
            Me.getMarketPricesAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' The handler does not run until the background request completes, so code placed after
        ''' this call cannot assume the prices have arrived.
        ''' </summary>
        Public Overloads Sub getMarketPricesAsync(ByVal request As GetMarketPricesReq, ByVal userState As Object)
            If (Me.getMarketPricesOperationCompleted Is Nothing) Then
                Me.getMarketPricesOperationCompleted = AddressOf Me.OngetMarketPricesOperationCompleted
            End If
            Me.InvokeAsync("getMarketPrices", New Object() {request}, Me.getMarketPricesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketPricesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketPricesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketPricesCompleted(Me, New getMarketPricesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name says Compressed, but this method neither compresses nor expands
        ''' anything. It returns whatever GetCompleteMarketPricesCompressedResp deserializes to, and
        ''' any further handling of its contents falls to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCompleteMarketPricesCompressed", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompleteMarketPricesCompressed(ByVal request As GetCompleteMarketPricesCompressedReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetCompleteMarketPricesCompressedResp
            Dim results() As Object = Me.Invoke("getCompleteMarketPricesCompressed", New Object() {request})
            Return CType(results(0),GetCompleteMarketPricesCompressedResp)
        End Function
        
        Public Overloads Sub getCompleteMarketPricesCompressedAsync(ByVal request As GetCompleteMarketPricesCompressedReq)
            Me.getCompleteMarketPricesCompressedAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback pattern, tied to the getCompleteMarketPricesCompressed event.
        ''' </summary>
        Public Overloads Sub getCompleteMarketPricesCompressedAsync(ByVal request As GetCompleteMarketPricesCompressedReq, ByVal userState As Object)
            If (Me.getCompleteMarketPricesCompressedOperationCompleted Is Nothing) Then
                Me.getCompleteMarketPricesCompressedOperationCompleted = AddressOf Me.OngetCompleteMarketPricesCompressedOperationCompleted
            End If
            Me.InvokeAsync("getCompleteMarketPricesCompressed", New Object() {request}, Me.getCompleteMarketPricesCompressedOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompleteMarketPricesCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCompleteMarketPricesCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompleteMarketPricesCompressedCompleted(Me, New getCompleteMarketPricesCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the previous method, it returns the deserialized
        ''' GetMarketTradedVolumeCompressedResp as is, with no processing in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarketTradedVolumeCompressed", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarketTradedVolumeCompressed(ByVal request As GetMarketTradedVolumeCompressedReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketTradedVolumeCompressedResp
            Dim results() As Object = Me.Invoke("getMarketTradedVolumeCompressed", New Object() {request})
            Return CType(results(0),GetMarketTradedVolumeCompressedResp)
        End Function
        
        Public Overloads Sub getMarketTradedVolumeCompressedAsync(ByVal request As GetMarketTradedVolumeCompressedReq)
            Me.getMarketTradedVolumeCompressedAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getMarketTradedVolumeCompressedAsync(ByVal request As GetMarketTradedVolumeCompressedReq, ByVal userState As Object)
            If (Me.getMarketTradedVolumeCompressedOperationCompleted Is Nothing) Then
                Me.getMarketTradedVolumeCompressedOperationCompleted = AddressOf Me.OngetMarketTradedVolumeCompressedOperationCompleted
            End If
            Me.InvokeAsync("getMarketTradedVolumeCompressed", New Object() {request}, Me.getMarketTradedVolumeCompressedOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketTradedVolumeCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketTradedVolumeCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketTradedVolumeCompressedCompleted(Me, New getMarketTradedVolumeCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the deserialized GetMarketPricesCompressedResp unchanged. Of the three
        ''' Compressed operations, only the request and response types and the names differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarketPricesCompressed", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarketPricesCompressed(ByVal request As GetMarketPricesCompressedReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketPricesCompressedResp
            Dim results() As Object = Me.Invoke("getMarketPricesCompressed", New Object() {request})
            Return CType(results(0),GetMarketPricesCompressedResp)
        End Function
        
        Public Overloads Sub getMarketPricesCompressedAsync(ByVal request As GetMarketPricesCompressedReq)
            Me.getMarketPricesCompressedAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getMarketPricesCompressedAsync(ByVal request As GetMarketPricesCompressedReq, ByVal userState As Object)
            If (Me.getMarketPricesCompressedOperationCompleted Is Nothing) Then
                Me.getMarketPricesCompressedOperationCompleted = AddressOf Me.OngetMarketPricesCompressedOperationCompleted
            End If
            Me.InvokeAsync("getMarketPricesCompressed", New Object() {request}, Me.getMarketPricesCompressedOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketPricesCompressedOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketPricesCompressedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketPricesCompressedCompleted(Me, New getMarketPricesCompressedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getAllMarkets call. The whole reply is deserialized into GetAllMarketsResp
        ''' before this method returns, so a larger reply means a longer wait on the calling thread.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAllMarkets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAllMarkets(ByVal request As GetAllMarketsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetAllMarketsResp
            Dim results() As Object = Me.Invoke("getAllMarkets", New Object() {request})
            Return CType(results(0),GetAllMarketsResp)
        End Function
        
        Public Overloads Sub getAllMarketsAsync(ByVal request As GetAllMarketsReq)
            Me.getAllMarketsAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts getAllMarkets without blocking; its reply is delivered only through
        ''' getAllMarketsCompleted.
        ''' </summary>
        Public Overloads Sub getAllMarketsAsync(ByVal request As GetAllMarketsReq, ByVal userState As Object)
            If (Me.getAllMarketsOperationCompleted Is Nothing) Then
                Me.getAllMarketsOperationCompleted = AddressOf Me.OngetAllMarketsOperationCompleted
            End If
            Me.InvokeAsync("getAllMarkets", New Object() {request}, Me.getAllMarketsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAllMarketsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAllMarketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAllMarketsCompleted(Me, New getAllMarketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getInPlayMarkets has the same shape as getAllMarkets, with its own GetInPlayMarketsReq
        ''' and GetInPlayMarketsResp types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getInPlayMarkets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getInPlayMarkets(ByVal request As GetInPlayMarketsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetInPlayMarketsResp
            Dim results() As Object = Me.Invoke("getInPlayMarkets", New Object() {request})
            Return CType(results(0),GetInPlayMarketsResp)
        End Function
        
        Public Overloads Sub getInPlayMarketsAsync(ByVal request As GetInPlayMarketsReq)
            Me.getInPlayMarketsAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getInPlayMarketsAsync(ByVal request As GetInPlayMarketsReq, ByVal userState As Object)
            If (Me.getInPlayMarketsOperationCompleted Is Nothing) Then
                Me.getInPlayMarketsOperationCompleted = AddressOf Me.OngetInPlayMarketsOperationCompleted
            End If
            Me.InvokeAsync("getInPlayMarkets", New Object() {request}, Me.getInPlayMarketsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetInPlayMarketsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getInPlayMarketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getInPlayMarketsCompleted(Me, New getInPlayMarketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getPrivateMarkets call; a nil Result comes back as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPrivateMarkets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPrivateMarkets(ByVal request As GetPrivateMarketsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetPrivateMarketsResp
            Dim results() As Object = Me.Invoke("getPrivateMarkets", New Object() {request})
            Return CType(results(0),GetPrivateMarketsResp)
        End Function
        
        Public Overloads Sub getPrivateMarketsAsync(ByVal request As GetPrivateMarketsReq)
            Me.getPrivateMarketsAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getPrivateMarketsAsync(ByVal request As GetPrivateMarketsReq, ByVal userState As Object)
            If (Me.getPrivateMarketsOperationCompleted Is Nothing) Then
                Me.getPrivateMarketsOperationCompleted = AddressOf Me.OngetPrivateMarketsOperationCompleted
            End If
            Me.InvokeAsync("getPrivateMarkets", New Object() {request}, Me.getPrivateMarketsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPrivateMarketsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPrivateMarketsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrivateMarketsCompleted(Me, New getPrivateMarketsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getCurrentBets call returning GetCurrentBetsResp. Its Lite counterpart below is
        ''' a separate operation with separate types, handler and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCurrentBets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCurrentBets(ByVal request As GetCurrentBetsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetCurrentBetsResp
            Dim results() As Object = Me.Invoke("getCurrentBets", New Object() {request})
            Return CType(results(0),GetCurrentBetsResp)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getCurrentBetsAsync(ByVal request As GetCurrentBetsReq)
            Me.getCurrentBetsAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getCurrentBetsAsync(ByVal request As GetCurrentBetsReq, ByVal userState As Object)
            If (Me.getCurrentBetsOperationCompleted Is Nothing) Then
                Me.getCurrentBetsOperationCompleted = AddressOf Me.OngetCurrentBetsOperationCompleted
            End If
            Me.InvokeAsync("getCurrentBets", New Object() {request}, Me.getCurrentBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCurrentBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCurrentBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCurrentBetsCompleted(Me, New getCurrentBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getCurrentBetsLite has the same structure as getCurrentBets but uses
        ''' GetCurrentBetsLiteReq and GetCurrentBetsLiteResp on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCurrentBetsLite", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCurrentBetsLite(ByVal request As GetCurrentBetsLiteReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetCurrentBetsLiteResp
            Dim results() As Object = Me.Invoke("getCurrentBetsLite", New Object() {request})
            Return CType(results(0),GetCurrentBetsLiteResp)
        End Function
        
        Public Overloads Sub getCurrentBetsLiteAsync(ByVal request As GetCurrentBetsLiteReq)
            Me.getCurrentBetsLiteAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getCurrentBetsLiteAsync(ByVal request As GetCurrentBetsLiteReq, ByVal userState As Object)
            If (Me.getCurrentBetsLiteOperationCompleted Is Nothing) Then
                Me.getCurrentBetsLiteOperationCompleted = AddressOf Me.OngetCurrentBetsLiteOperationCompleted
            End If
            Me.InvokeAsync("getCurrentBetsLite", New Object() {request}, Me.getCurrentBetsLiteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCurrentBetsLiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCurrentBetsLiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCurrentBetsLiteCompleted(Me, New getCurrentBetsLiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for the getMUBets operation, typed with GetMUBetsReq and GetMUBetsResp.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMUBets", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMUBets(ByVal request As GetMUBetsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMUBetsResp
            Dim results() As Object = Me.Invoke("getMUBets", New Object() {request})
            Return CType(results(0),GetMUBetsResp)
        End Function
        
        Public Overloads Sub getMUBetsAsync(ByVal request As GetMUBetsReq)
            Me.getMUBetsAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate cached here is used only by getMUBets. getMUBetsLite below has its own
        ''' field, even though the two handlers look alike.
        ''' </summary>
        Public Overloads Sub getMUBetsAsync(ByVal request As GetMUBetsReq, ByVal userState As Object)
            If (Me.getMUBetsOperationCompleted Is Nothing) Then
                Me.getMUBetsOperationCompleted = AddressOf Me.OngetMUBetsOperationCompleted
            End If
            Me.InvokeAsync("getMUBets", New Object() {request}, Me.getMUBetsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMUBetsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMUBetsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMUBetsCompleted(Me, New getMUBetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getMUBetsLite uses its own request and response types and otherwise mirrors getMUBets.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMUBetsLite", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMUBetsLite(ByVal request As GetMUBetsLiteReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMUBetsLiteResp
            Dim results() As Object = Me.Invoke("getMUBetsLite", New Object() {request})
            Return CType(results(0),GetMUBetsLiteResp)
        End Function
        
        Public Overloads Sub getMUBetsLiteAsync(ByVal request As GetMUBetsLiteReq)
            Me.getMUBetsLiteAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getMUBetsLiteAsync(ByVal request As GetMUBetsLiteReq, ByVal userState As Object)
            If (Me.getMUBetsLiteOperationCompleted Is Nothing) Then
                Me.getMUBetsLiteOperationCompleted = AddressOf Me.OngetMUBetsLiteOperationCompleted
            End If
            Me.InvokeAsync("getMUBetsLite", New Object() {request}, Me.getMUBetsLiteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMUBetsLiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMUBetsLiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMUBetsLiteCompleted(Me, New getMUBetsLiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation and method name is getDetailAvailableMktDepth, while its types are named
        ''' GetDetailedAvailableMktDepthReq and GetDetailedAvailableMktDepthResp. Invoke looks the
        ''' operation up by the method name, so the string must stay getDetailAvailableMktDepth even
        ''' though the type names differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDetailAvailableMktDepth", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDetailAvailableMktDepth(ByVal request As GetDetailedAvailableMktDepthReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetDetailedAvailableMktDepthResp
            Dim results() As Object = Me.Invoke("getDetailAvailableMktDepth", New Object() {request})
            Return CType(results(0),GetDetailedAvailableMktDepthResp)
        End Function
        
        Public Overloads Sub getDetailAvailableMktDepthAsync(ByVal request As GetDetailedAvailableMktDepthReq)
            Me.getDetailAvailableMktDepthAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate, the event and the InvokeAsync string all use the
        ''' getDetailAvailableMktDepth spelling, which must stay the same as the method name.
        ''' </summary>
        Public Overloads Sub getDetailAvailableMktDepthAsync(ByVal request As GetDetailedAvailableMktDepthReq, ByVal userState As Object)
            If (Me.getDetailAvailableMktDepthOperationCompleted Is Nothing) Then
                Me.getDetailAvailableMktDepthOperationCompleted = AddressOf Me.OngetDetailAvailableMktDepthOperationCompleted
            End If
            Me.InvokeAsync("getDetailAvailableMktDepth", New Object() {request}, Me.getDetailAvailableMktDepthOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDetailAvailableMktDepthOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDetailAvailableMktDepthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDetailAvailableMktDepthCompleted(Me, New getDetailAvailableMktDepthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getMarketTradedVolume call, separate from the Compressed variant above, with
        ''' its own types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarketTradedVolume", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarketTradedVolume(ByVal request As GetMarketTradedVolumeReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketTradedVolumeResp
            Dim results() As Object = Me.Invoke("getMarketTradedVolume", New Object() {request})
            Return CType(results(0),GetMarketTradedVolumeResp)
        End Function
        
        Public Overloads Sub getMarketTradedVolumeAsync(ByVal request As GetMarketTradedVolumeReq)
            Me.getMarketTradedVolumeAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getMarketTradedVolumeAsync(ByVal request As GetMarketTradedVolumeReq, ByVal userState As Object)
            If (Me.getMarketTradedVolumeOperationCompleted Is Nothing) Then
                Me.getMarketTradedVolumeOperationCompleted = AddressOf Me.OngetMarketTradedVolumeOperationCompleted
            End If
            Me.InvokeAsync("getMarketTradedVolume", New Object() {request}, Me.getMarketTradedVolumeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketTradedVolumeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketTradedVolumeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketTradedVolumeCompleted(Me, New getMarketTradedVolumeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getBetHistory call returning GetBetHistoryResp, or Nothing for a nil Result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getBetHistory", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBetHistory(ByVal request As GetBetHistoryReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetBetHistoryResp
            Dim results() As Object = Me.Invoke("getBetHistory", New Object() {request})
            Return CType(results(0),GetBetHistoryResp)
        End Function
        
        ''' <summary>
        ''' No state object is passed, so completions of overlapping calls started through this
        ''' overload cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub getBetHistoryAsync(ByVal request As GetBetHistoryReq)
            Me.getBetHistoryAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getBetHistoryAsync(ByVal request As GetBetHistoryReq, ByVal userState As Object)
            If (Me.getBetHistoryOperationCompleted Is Nothing) Then
                Me.getBetHistoryOperationCompleted = AddressOf Me.OngetBetHistoryOperationCompleted
            End If
            Me.InvokeAsync("getBetHistory", New Object() {request}, Me.getBetHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBetHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBetHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBetHistoryCompleted(Me, New getBetHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, its parameter is named req. In wrapped literal style the
        ''' parameter name becomes the request element name, so this call sends an element named req
        ''' where the others send request. Renaming it would change what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAccountStatement", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAccountStatement(ByVal req As GetAccountStatementReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetAccountStatementResp
            ' The array passed to Invoke holds the single req argument, in the same position the
            ' serializer expects from the method signature.
            Dim results() As Object = Me.Invoke("getAccountStatement", New Object() {req})
            Return CType(results(0),GetAccountStatementResp)
        End Function
        
        ''' <summary>
        ''' Keeps the req naming through the async overloads; only the blocking method's parameter
        ''' name affects the serialized element.
        ''' </summary>
        Public Overloads Sub getAccountStatementAsync(ByVal req As GetAccountStatementReq)
            Me.getAccountStatementAsync(req, Nothing)
        End Sub
        
        Public Overloads Sub getAccountStatementAsync(ByVal req As GetAccountStatementReq, ByVal userState As Object)
            If (Me.getAccountStatementOperationCompleted Is Nothing) Then
                Me.getAccountStatementOperationCompleted = AddressOf Me.OngetAccountStatementOperationCompleted
            End If
            ' InvokeAsync looks up the same getAccountStatement metadata as the blocking call, so
            ' the async request carries the same req element.
            Me.InvokeAsync("getAccountStatement", New Object() {req}, Me.getAccountStatementOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAccountStatementOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAccountStatementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAccountStatementCompleted(Me, New getAccountStatementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getMarketProfitAndLoss call; errors propagate from Invoke and a nil Result
        ''' yields Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMarketProfitAndLoss", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getMarketProfitAndLoss(ByVal request As GetMarketProfitAndLossReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetMarketProfitAndLossResp
            Dim results() As Object = Me.Invoke("getMarketProfitAndLoss", New Object() {request})
            Return CType(results(0),GetMarketProfitAndLossResp)
        End Function
        
        Public Overloads Sub getMarketProfitAndLossAsync(ByVal request As GetMarketProfitAndLossReq)
            Me.getMarketProfitAndLossAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getMarketProfitAndLossAsync(ByVal request As GetMarketProfitAndLossReq, ByVal userState As Object)
            If (Me.getMarketProfitAndLossOperationCompleted Is Nothing) Then
                Me.getMarketProfitAndLossOperationCompleted = AddressOf Me.OngetMarketProfitAndLossOperationCompleted
            End If
            Me.InvokeAsync("getMarketProfitAndLoss", New Object() {request}, Me.getMarketProfitAndLossOperationCompleted, userState)
        End Sub
        
        Private Sub OngetMarketProfitAndLossOperationCompleted(ByVal arg As Object)
            If (Not (Me.getMarketProfitAndLossCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getMarketProfitAndLossCompleted(Me, New getMarketProfitAndLossCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getBet call. getBetLite below is a distinct operation with its own types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getBet", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBet(ByVal request As GetBetReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetBetResp
            Dim results() As Object = Me.Invoke("getBet", New Object() {request})
            Return CType(results(0),GetBetResp)
        End Function
        
        Public Overloads Sub getBetAsync(ByVal request As GetBetReq)
            Me.getBetAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getBetAsync(ByVal request As GetBetReq, ByVal userState As Object)
            If (Me.getBetOperationCompleted Is Nothing) Then
                Me.getBetOperationCompleted = AddressOf Me.OngetBetOperationCompleted
            End If
            Me.InvokeAsync("getBet", New Object() {request}, Me.getBetOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBetOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBetCompleted(Me, New getBetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking getCoupon call, typed with GetCouponReq and GetCouponResp and otherwise
        ''' identical in shape to the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCoupon", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCoupon(ByVal request As GetCouponReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetCouponResp
            Dim results() As Object = Me.Invoke("getCoupon", New Object() {request})
            Return CType(results(0),GetCouponResp)
        End Function
        
        Public Overloads Sub getCouponAsync(ByVal request As GetCouponReq)
            Me.getCouponAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getCouponAsync(ByVal request As GetCouponReq, ByVal userState As Object)
            If (Me.getCouponOperationCompleted Is Nothing) Then
                Me.getCouponOperationCompleted = AddressOf Me.OngetCouponOperationCompleted
            End If
            Me.InvokeAsync("getCoupon", New Object() {request}, Me.getCouponOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCouponOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCouponCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCouponCompleted(Me, New getCouponCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getBetLite sends GetBetLiteReq and returns GetBetLiteResp, with the same nullable Result
        ''' handling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getBetLite", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBetLite(ByVal request As GetBetLiteReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetBetLiteResp
            Dim results() As Object = Me.Invoke("getBetLite", New Object() {request})
            Return CType(results(0),GetBetLiteResp)
        End Function
        
        Public Overloads Sub getBetLiteAsync(ByVal request As GetBetLiteReq)
            Me.getBetLiteAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getBetLiteAsync(ByVal request As GetBetLiteReq, ByVal userState As Object)
            If (Me.getBetLiteOperationCompleted Is Nothing) Then
                Me.getBetLiteOperationCompleted = AddressOf Me.OngetBetLiteOperationCompleted
            End If
            Me.InvokeAsync("getBetLite", New Object() {request}, Me.getBetLiteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBetLiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBetLiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBetLiteCompleted(Me, New getBetLiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Last operation group: a blocking getBetMatchesLite call returning GetBetMatchesLiteResp.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getBetMatchesLite", RequestNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", ResponseNamespace:="http://www.betfair.com/publicapi/v5/BFExchangeService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBetMatchesLite(ByVal request As GetBetMatchesLiteReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetBetMatchesLiteResp
            Dim results() As Object = Me.Invoke("getBetMatchesLite", New Object() {request})
            Return CType(results(0),GetBetMatchesLiteResp)
        End Function
        
        Public Overloads Sub getBetMatchesLiteAsync(ByVal request As GetBetMatchesLiteReq)
            Me.getBetMatchesLiteAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub getBetMatchesLiteAsync(ByVal request As GetBetMatchesLiteReq, ByVal userState As Object)
            If (Me.getBetMatchesLiteOperationCompleted Is Nothing) Then
                Me.getBetMatchesLiteOperationCompleted = AddressOf Me.OngetBetMatchesLiteOperationCompleted
            End If
            Me.InvokeAsync("getBetMatchesLite", New Object() {request}, Me.getBetMatchesLiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' As in every handler here, the subscriber check uses the hidden event field, so with no
        ''' subscriber the completed getBetMatchesLite result is lost.
        ''' </summary>
        Private Sub OngetBetMatchesLiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBetMatchesLiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBetMatchesLiteCompleted(Me, New getBetMatchesLiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the request straight to the base class, which aborts the pending call registered
        ''' with this userState and reports it as cancelled through the usual completion handler.
        ''' Shadows only makes the method visible on this class and adds no behaviour.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for text it cannot parse as an absolute URI, so
            ' a bad URL stops the constructor or the Url setter before anything is stored.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri fills in the scheme's default port when none is written, so a URL without a port
            ' is tested against that default, for example 80 for http, and fails the check.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace

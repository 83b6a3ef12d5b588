Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace TA_SMS
    
    ''' <summary>
    ''' The debugger steps over these members, and the designer opens the class as code. The binding
    ''' name and namespace tie every call below to one service binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TextAnywhere_SMSSoap", [Namespace]:="http://ws.textanywhere.net/TA_WS")>  _
    Public Class TextAnywhere_SMS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these delegate fields belongs to one operation and starts as Nothing. The
        ''' matching background method fills it on its first call and then reuses it for every later
        ''' call on this instance, so it points at that operation's private completion handler.
        ''' </summary>
        Private SendSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by the SendSMSExAsync overload that takes userState. Once set, it points at
        ''' OnSendSMSExOperationCompleted.
        ''' </summary>
        Private SendSMSExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by SMSStatusAsync. It stays Nothing if only the blocking SMSStatus is ever
        ''' called.
        ''' </summary>
        Private SMSStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by SMSStatusExAsync on its first call, like the other delegate fields.
        ''' </summary>
        Private SMSStatusExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by GetReplyAsync and bound to OnGetReplyOperationCompleted.
        ''' </summary>
        Private GetReplyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by GetReplyByClientRefAsync and bound to its own handler, separate from the one
        ''' for GetReply.
        ''' </summary>
        Private GetReplyByClientRefOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by DeleteReplyAsync on its first use.
        ''' </summary>
        Private DeleteReplyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by GetTextInboundAsync. It is kept apart from the XML variant's field, so the two
        ''' operations raise different events.
        ''' </summary>
        Private GetTextInboundOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by GetTextInboundXMLAsync on its first use.
        ''' </summary>
        Private GetTextInboundXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by FormatNumberAsync on its first use.
        ''' </summary>
        Private FormatNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by CheckNumberAsync on its first use.
        ''' </summary>
        Private CheckNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by ServiceTestAsync on its first use.
        ''' </summary>
        Private ServiceTestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by CheckCreditsAsync on its first use.
        ''' </summary>
        Private CheckCreditsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is False only while the constructor's automatic choice for a localhost address
        ''' stands. It becomes True once any caller sets UseDefaultCredentials, or when the starting
        ''' address is not localhost. The Url setter reads it to decide whether it may reverse the
        ''' automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor sets the starting address from settings. It then decides whether the
        ''' default-credentials setting counts as automatic or explicit, and leaves the flag in the
        ''' state the Url setter relies on.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so the protocol has its base settings before the
            ' shadowing setters below read or change them.
            MyBase.New
            ' The address comes from application settings, and assigning it runs the shadowing Url
            ' setter below.
            Me.Url = Global.BFAlerts.My.MySettings.Default.BFAlerts_TA_SMS_TextAnywhere_SMS
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing property below, not the base one, so it also
                ' marks the choice as explicit until the next line resets it.
                Me.UseDefaultCredentials = true
                ' The shadowing UseDefaultCredentials setter called just above has set this flag
                ' to True, so this line must come after it. If the two lines were swapped, the
                ' flag would stay True and the Url setter could never undo the automatic
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address no automatic choice was made, so the flag is set to True
                ' here. From then on the Url setter never changes credentials, whatever address is
                ' assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property instead of overriding it. Code that sets Url through a
        ''' variable typed as the base protocol class reaches the base setter directly and skips the
        ''' credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' No separate copy of the address is kept, so the base class stays the only store
                ' and both setters agree on the current value.
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url still holds the old address here, because the assignment below has
                ' not run yet. Default credentials are switched off only when moving from a
                ' localhost address to a non-localhost one, and only if the constructor turned
                ' them on rather than a caller. A caller's own setting survives any change of
                ' address.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' This must stay after the check above, which depends on the previous address.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Url, this is shadowed, not overridden. A caller setting UseDefaultCredentials
        ''' through the base type changes the value without setting the flag, so the Url setter can
        ''' still undo it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' This reads the base value, so it reflects changes made through either this
                ' property or the base one.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value is stored first, and only then is the choice marked explicit. The two
                ' steps touch separate state, so their order does not affect the result.
                MyBase.UseDefaultCredentials = value
                ' Any assignment through this property, even one repeating the current value,
                ' counts as explicit and stops the Url setter from changing credentials later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each completion event fires at most once per background call of its operation, for
        ''' success, failure and cancellation alike, and only if a handler is attached.
        ''' </summary>
        Public Event SendSMSCompleted As SendSMSCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnSendSMSExOperationCompleted with the outcome of a SendSMSExAsync call.
        ''' </summary>
        Public Event SendSMSExCompleted As SendSMSExCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnSMSStatusOperationCompleted. Its args carry the Integer result that
        ''' SMSStatus would have returned.
        ''' </summary>
        Public Event SMSStatusCompleted As SMSStatusCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnSMSStatusExOperationCompleted with the outcome of SMSStatusExAsync.
        ''' </summary>
        Public Event SMSStatusExCompleted As SMSStatusExCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnGetReplyOperationCompleted once a GetReplyAsync call ends.
        ''' </summary>
        Public Event GetReplyCompleted As GetReplyCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnGetReplyByClientRefOperationCompleted once a GetReplyByClientRefAsync call
        ''' ends.
        ''' </summary>
        Public Event GetReplyByClientRefCompleted As GetReplyByClientRefCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnDeleteReplyOperationCompleted once a DeleteReplyAsync call ends.
        ''' </summary>
        Public Event DeleteReplyCompleted As DeleteReplyCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnGetTextInboundOperationCompleted, separately from the XML variant's event.
        ''' </summary>
        Public Event GetTextInboundCompleted As GetTextInboundCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnGetTextInboundXMLOperationCompleted once a GetTextInboundXMLAsync call ends.
        ''' </summary>
        Public Event GetTextInboundXMLCompleted As GetTextInboundXMLCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnFormatNumberOperationCompleted once a FormatNumberAsync call ends.
        ''' </summary>
        Public Event FormatNumberCompleted As FormatNumberCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnCheckNumberOperationCompleted once a CheckNumberAsync call ends.
        ''' </summary>
        Public Event CheckNumberCompleted As CheckNumberCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnServiceTestOperationCompleted once a ServiceTestAsync call ends.
        ''' </summary>
        Public Event ServiceTestCompleted As ServiceTestCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnCheckCreditsOperationCompleted once a CheckCreditsAsync call ends.
        ''' </summary>
        Public Event CheckCreditsCompleted As CheckCreditsCompletedEventHandler
        
        ''' <summary>
        ''' The action URI and both namespaces must match the service contract exactly. With literal
        ''' use and wrapped parameters, each argument travels as a child element named after its
        ''' parameter, so renaming a parameter changes what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/SendSMS", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMS(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal Billing_Ref As String, ByVal Connection As Integer, ByVal Originator As String, ByVal OType As Integer, ByVal Destination As String, ByVal Body As String, ByVal SMS_Type As Integer, ByVal SMS_encoding As Integer) As Integer
            ' Invoke looks up this method's SOAP attribute by the name given, so the string must
            ' equal the method name. The array must list the arguments in the same order as the
            ' signature, because they are matched to parameters by position. Element 0 of the
            ' results holds the return value; an Integer is expected here.
            Dim results() As Object = Me.Invoke("SendSMS", New Object() {Client_ID, Client_Pass, Client_Ref, Billing_Ref, Connection, Originator, OType, Destination, Body, SMS_Type, SMS_encoding})
            ' If the service returns a SOAP fault or the transport fails, Invoke throws before
            ' this line. The conversion below therefore runs only on a response that was read
            ' successfully.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This passes Nothing as userState, so handlers cannot tell concurrent calls of this
        ''' overload apart by their state.
        ''' </summary>
        Public Overloads Sub SendSMSAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal Billing_Ref As String, ByVal Connection As Integer, ByVal Originator As String, ByVal OType As Integer, ByVal Destination As String, ByVal Body As String, ByVal SMS_Type As Integer, ByVal SMS_encoding As Integer)
            ' Forwarding with Nothing makes this overload share all behaviour with the one below.
            ' Only the state object passed back to handlers differs.
            Me.SendSMSAsync(Client_ID, Client_Pass, Client_Ref, Billing_Ref, Connection, Originator, OType, Destination, Body, SMS_Type, SMS_encoding, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several calls may be pending at once. CancelAsync and the event args identify a call by
        ''' this userState object, so a distinct object per call lets a caller single out one of
        ''' them.
        ''' </summary>
        Public Overloads Sub SendSMSAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal Billing_Ref As String, ByVal Connection As Integer, ByVal Originator As String, ByVal OType As Integer, ByVal Destination As String, ByVal Body As String, ByVal SMS_Type As Integer, ByVal SMS_encoding As Integer, ByVal userState As Object)
            ' The delegate is created on first use and reused for later calls on this instance.
            If (Me.SendSMSOperationCompleted Is Nothing) Then
                ' The delegate is bound to Me, so every completion routes back to this instance's
                ' handler and therefore to this instance's SendSMSCompleted event.
                Me.SendSMSOperationCompleted = AddressOf Me.OnSendSMSOperationCompleted
            End If
            ' This uses the same operation name and argument order as the blocking call and
            ' returns at once. The callback runs when the response arrives or the call fails or is
            ' cancelled, and userState is handed back unchanged in the event args.
            Me.InvokeAsync("SendSMS", New Object() {Client_ID, Client_Pass, Client_Ref, Billing_Ref, Connection, Originator, OType, Destination, Body, SMS_Type, SMS_encoding}, Me.SendSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class passes the completion data as a plain Object. The cast below depends on
        ''' InvokeAsync supplying an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSendSMSOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome of the call is dropped, including any error.
            If (Not (Me.SendSMSCompletedEvent) Is Nothing) Then
                ' Results holds the returned values, Error any exception, Cancelled whether
                ' CancelAsync stopped the call, and UserState the object given to SendSMSAsync.
                ' All four are passed on unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised through the synchronization context captured when the
                ' background call started. A call begun on a Windows Forms UI thread therefore
                ' gets its event on that thread.
                RaiseEvent SendSMSCompleted(Me, New SendSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI differs from SendSMS's only in its last segment. The service picks the
        ''' operation from it, so copying another method's attribute without changing that segment
        ''' would call the wrong operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/SendSMSEx", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMSEx(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal Billing_Ref As String, ByVal Connection As Integer, ByVal Originator As String, ByVal OType As Integer, ByVal DestinationEx As String, ByVal Body As String, ByVal SMS_Type As Integer, ByVal Reply_Type As Integer, ByVal Reply_Data As String) As String
            ' Unlike SendSMS, the first result element is cast to String here, and the list ends
            ' with the reply settings instead of an encoding value.
            Dim results() As Object = Me.Invoke("SendSMSEx", New Object() {Client_ID, Client_Pass, Client_Ref, Billing_Ref, Connection, Originator, OType, DestinationEx, Body, SMS_Type, Reply_Type, Reply_Data})
            ' CType to String does no parsing. The returned text is handed back as is, and the
            ' caller must interpret it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SendSMSExAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal Billing_Ref As String, ByVal Connection As Integer, ByVal Originator As String, ByVal OType As Integer, ByVal DestinationEx As String, ByVal Body As String, ByVal SMS_Type As Integer, ByVal Reply_Type As Integer, ByVal Reply_Data As String)
            ' This overload has the same forwarding shape as SendSMSAsync and passes Nothing as
            ' userState.
            Me.SendSMSExAsync(Client_ID, Client_Pass, Client_Ref, Billing_Ref, Connection, Originator, OType, DestinationEx, Body, SMS_Type, Reply_Type, Reply_Data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array below must match the one in SendSMSEx element for element: twelve values in
        ''' signature order, with Reply_Type and Reply_Data last.
        ''' </summary>
        Public Overloads Sub SendSMSExAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal Billing_Ref As String, ByVal Connection As Integer, ByVal Originator As String, ByVal OType As Integer, ByVal DestinationEx As String, ByVal Body As String, ByVal SMS_Type As Integer, ByVal Reply_Type As Integer, ByVal Reply_Data As String, ByVal userState As Object)
            If (Me.SendSMSExOperationCompleted Is Nothing) Then
                ' The delegate is created once and reused, as in the other background methods.
                Me.SendSMSExOperationCompleted = AddressOf Me.OnSendSMSExOperationCompleted
            End If
            ' This starts the call and returns at once. The result arrives later through
            ' SendSMSExCompleted, not as a return value.
            Me.InvokeAsync("SendSMSEx", New Object() {Client_ID, Client_Pass, Client_Ref, Billing_Ref, Connection, Originator, OType, DestinationEx, Body, SMS_Type, Reply_Type, Reply_Data}, Me.SendSMSExOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' If no handler is attached to SendSMSExCompleted, the result or error of the call is
        ''' dropped.
        ''' </summary>
        Private Sub OnSendSMSExOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSMSExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the raw results array inside SendSMSExCompletedEventArgs,
                ' together with the error, the cancellation flag and the caller's state.
                RaiseEvent SendSMSExCompleted(Me, New SendSMSExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The message is picked out only by Client_Ref, the same parameter name that SendSMS and
        ''' SendSMSEx accept.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/SMSStatus", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SMSStatus(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String) As Integer
            ' Only the blocking call returns the value directly; the background variant delivers
            ' it through SMSStatusCompleted.
            Dim results() As Object = Me.Invoke("SMSStatus", New Object() {Client_ID, Client_Pass, Client_Ref})
            ' The status comes back as an Integer. What its values mean is decided by the service,
            ' not by any code in this class.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SMSStatusAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String)
            ' Forwards with Nothing as userState, like the other single-call overloads.
            Me.SMSStatusAsync(Client_ID, Client_Pass, Client_Ref, Nothing)
        End Sub
        
        Public Overloads Sub SMSStatusAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal userState As Object)
            ' Lazy creation leaves the delegate field Nothing until the first background status
            ' request.
            If (Me.SMSStatusOperationCompleted Is Nothing) Then
                Me.SMSStatusOperationCompleted = AddressOf Me.OnSMSStatusOperationCompleted
            End If
            ' The operation name and the three-element array match SMSStatus exactly, so both
            ' paths send the same request.
            Me.InvokeAsync("SMSStatus", New Object() {Client_ID, Client_Pass, Client_Ref}, Me.SMSStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnSMSStatusOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, nothing observes the outcome of this call.
            If (Not (Me.SMSStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer status stays inside the results array that the event args receive.
                RaiseEvent SMSStatusCompleted(Me, New SMSStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/SMSStatusEx", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SMSStatusEx(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String) As String
            ' The Ex variant sends the same three values as SMSStatus but reads the result as a
            ' String instead of an Integer.
            Dim results() As Object = Me.Invoke("SMSStatusEx", New Object() {Client_ID, Client_Pass, Client_Ref})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SMSStatusExAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String)
            ' Forwards with Nothing as userState.
            Me.SMSStatusExAsync(Client_ID, Client_Pass, Client_Ref, Nothing)
        End Sub
        
        Public Overloads Sub SMSStatusExAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal userState As Object)
            If (Me.SMSStatusExOperationCompleted Is Nothing) Then
                ' Bound to this instance's handler on first use.
                Me.SMSStatusExOperationCompleted = AddressOf Me.OnSMSStatusExOperationCompleted
            End If
            ' Both the name and the arguments here must stay in step with SMSStatusEx above.
            Me.InvokeAsync("SMSStatusEx", New Object() {Client_ID, Client_Pass, Client_Ref}, Me.SMSStatusExOperationCompleted, userState)
        End Sub
        
        Private Sub OnSMSStatusExOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.SMSStatusExCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result, the error, the cancellation flag and the caller's state are all
                ' passed on unchanged.
                RaiseEvent SMSStatusExCompleted(Me, New SMSStatusExCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/GetReply", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReply(ByVal Client_ID As String, ByVal Client_Pass As String) As String
            ' With only credentials in the request, nothing here narrows which reply is returned.
            ' GetReplyByClientRef adds Client_Ref for that purpose.
            Dim results() As Object = Me.Invoke("GetReply", New Object() {Client_ID, Client_Pass})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetReplyAsync(ByVal Client_ID As String, ByVal Client_Pass As String)
            ' Forwards with Nothing as userState.
            Me.GetReplyAsync(Client_ID, Client_Pass, Nothing)
        End Sub
        
        Public Overloads Sub GetReplyAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal userState As Object)
            If (Me.GetReplyOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.GetReplyOperationCompleted = AddressOf Me.OnGetReplyOperationCompleted
            End If
            ' The two-element array must keep the same order as in GetReply.
            Me.InvokeAsync("GetReply", New Object() {Client_ID, Client_Pass}, Me.GetReplyOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetReplyOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.GetReplyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent GetReplyCompleted(Me, New GetReplyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/GetReplyByClientRef", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReplyByClientRef(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String) As String
            ' The request is the same as GetReply's, plus Client_Ref as a third element.
            Dim results() As Object = Me.Invoke("GetReplyByClientRef", New Object() {Client_ID, Client_Pass, Client_Ref})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetReplyByClientRefAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String)
            ' Forwards with Nothing as userState.
            Me.GetReplyByClientRefAsync(Client_ID, Client_Pass, Client_Ref, Nothing)
        End Sub
        
        Public Overloads Sub GetReplyByClientRefAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Client_Ref As String, ByVal userState As Object)
            If (Me.GetReplyByClientRefOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.GetReplyByClientRefOperationCompleted = AddressOf Me.OnGetReplyByClientRefOperationCompleted
            End If
            ' The operation name must match GetReplyByClientRef exactly, or Invoke's attribute
            ' lookup fails.
            Me.InvokeAsync("GetReplyByClientRef", New Object() {Client_ID, Client_Pass, Client_Ref}, Me.GetReplyByClientRefOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetReplyByClientRefOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.GetReplyByClientRefCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent GetReplyByClientRefCompleted(Me, New GetReplyByClientRefCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/DeleteReply", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteReply(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal IDs As String) As String
            ' IDs is sent as a single string, so any list of identifiers must already be joined by
            ' the caller.
            Dim results() As Object = Me.Invoke("DeleteReply", New Object() {Client_ID, Client_Pass, IDs})
            ' The result is a String, and the caller must read whatever success or failure
            ' indication it contains.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteReplyAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal IDs As String)
            ' Forwards with Nothing as userState.
            Me.DeleteReplyAsync(Client_ID, Client_Pass, IDs, Nothing)
        End Sub
        
        Public Overloads Sub DeleteReplyAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal IDs As String, ByVal userState As Object)
            If (Me.DeleteReplyOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.DeleteReplyOperationCompleted = AddressOf Me.OnDeleteReplyOperationCompleted
            End If
            ' IDs is sent here too as one already-joined string, in the same position as in
            ' DeleteReply.
            Me.InvokeAsync("DeleteReply", New Object() {Client_ID, Client_Pass, IDs}, Me.DeleteReplyOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteReplyOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.DeleteReplyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent DeleteReplyCompleted(Me, New DeleteReplyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/GetTextInbound", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTextInbound(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Inbound_Number As String) As String
            ' Inbound_Number is sent as a string, so any leading zeros or plus sign the caller
            ' includes are kept exactly as given.
            Dim results() As Object = Me.Invoke("GetTextInbound", New Object() {Client_ID, Client_Pass, Inbound_Number})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTextInboundAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Inbound_Number As String)
            ' Forwards with Nothing as userState.
            Me.GetTextInboundAsync(Client_ID, Client_Pass, Inbound_Number, Nothing)
        End Sub
        
        Public Overloads Sub GetTextInboundAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Inbound_Number As String, ByVal userState As Object)
            If (Me.GetTextInboundOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.GetTextInboundOperationCompleted = AddressOf Me.OnGetTextInboundOperationCompleted
            End If
            ' The three values here follow the same order as in GetTextInbound.
            Me.InvokeAsync("GetTextInbound", New Object() {Client_ID, Client_Pass, Inbound_Number}, Me.GetTextInboundOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTextInboundOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.GetTextInboundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent GetTextInboundCompleted(Me, New GetTextInboundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/GetTextInboundXML", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTextInboundXML(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Inbound_Number As String) As String
            ' This sends the same request as GetTextInbound under a different operation name. The
            ' result is handed back as a plain String, and the caller must parse any XML in it.
            Dim results() As Object = Me.Invoke("GetTextInboundXML", New Object() {Client_ID, Client_Pass, Inbound_Number})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTextInboundXMLAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Inbound_Number As String)
            ' Forwards with Nothing as userState.
            Me.GetTextInboundXMLAsync(Client_ID, Client_Pass, Inbound_Number, Nothing)
        End Sub
        
        Public Overloads Sub GetTextInboundXMLAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal Inbound_Number As String, ByVal userState As Object)
            If (Me.GetTextInboundXMLOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.GetTextInboundXMLOperationCompleted = AddressOf Me.OnGetTextInboundXMLOperationCompleted
            End If
            ' The operation name here must keep its XML suffix, or the call goes to GetTextInbound
            ' instead.
            Me.InvokeAsync("GetTextInboundXML", New Object() {Client_ID, Client_Pass, Inbound_Number}, Me.GetTextInboundXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTextInboundXMLOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.GetTextInboundXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent GetTextInboundXMLCompleted(Me, New GetTextInboundXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/FormatNumber", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FormatNumber(ByVal Number As String) As String
            ' Only the number is sent, with no client credentials, unlike the account operations.
            Dim results() As Object = Me.Invoke("FormatNumber", New Object() {Number})
            ' The formatted number is returned as text, exactly as the service sends it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub FormatNumberAsync(ByVal Number As String)
            ' Forwards with Nothing as userState.
            Me.FormatNumberAsync(Number, Nothing)
        End Sub
        
        Public Overloads Sub FormatNumberAsync(ByVal Number As String, ByVal userState As Object)
            If (Me.FormatNumberOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.FormatNumberOperationCompleted = AddressOf Me.OnFormatNumberOperationCompleted
            End If
            ' The background variant also sends the number alone, with no credentials.
            Me.InvokeAsync("FormatNumber", New Object() {Number}, Me.FormatNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnFormatNumberOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.FormatNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent FormatNumberCompleted(Me, New FormatNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/CheckNumber", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckNumber(ByVal Number As String) As String
            ' Like FormatNumber, this takes no client credentials.
            Dim results() As Object = Me.Invoke("CheckNumber", New Object() {Number})
            ' The result is a String even if it reports a yes-or-no outcome, so the caller must
            ' convert it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckNumberAsync(ByVal Number As String)
            ' Forwards with Nothing as userState.
            Me.CheckNumberAsync(Number, Nothing)
        End Sub
        
        Public Overloads Sub CheckNumberAsync(ByVal Number As String, ByVal userState As Object)
            If (Me.CheckNumberOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.CheckNumberOperationCompleted = AddressOf Me.OnCheckNumberOperationCompleted
            End If
            ' A one-element array, matching CheckNumber above.
            Me.InvokeAsync("CheckNumber", New Object() {Number}, Me.CheckNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckNumberOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.CheckNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent CheckNumberCompleted(Me, New CheckNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/ServiceTest", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceTest(ByVal Client_ID As String, ByVal Client_Pass As String) As String
            ' This sends only the credentials, which makes it a fit check that the address and
            ' account both work before sending messages.
            Dim results() As Object = Me.Invoke("ServiceTest", New Object() {Client_ID, Client_Pass})
            ' A fault or network failure throws from Invoke. A returned string therefore shows
            ' that the service answered, whatever its content says about the account.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ServiceTestAsync(ByVal Client_ID As String, ByVal Client_Pass As String)
            ' Forwards with Nothing as userState.
            Me.ServiceTestAsync(Client_ID, Client_Pass, Nothing)
        End Sub
        
        Public Overloads Sub ServiceTestAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal userState As Object)
            If (Me.ServiceTestOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.ServiceTestOperationCompleted = AddressOf Me.OnServiceTestOperationCompleted
            End If
            ' This sends the same two credentials as ServiceTest, in the same order.
            Me.InvokeAsync("ServiceTest", New Object() {Client_ID, Client_Pass}, Me.ServiceTestOperationCompleted, userState)
        End Sub
        
        Private Sub OnServiceTestOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.ServiceTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent ServiceTestCompleted(Me, New ServiceTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://ws.textanywhere.net/TA_WS/CheckCredits", RequestNamespace:="http://ws.textanywhere.net/TA_WS", ResponseNamespace:="http://ws.textanywhere.net/TA_WS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckCredits(ByVal Client_ID As String, ByVal Client_Pass As String) As String
            Dim results() As Object = Me.Invoke("CheckCredits", New Object() {Client_ID, Client_Pass})
            ' The balance comes back as a String, not a number, so callers must convert it
            ' themselves.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CheckCreditsAsync(ByVal Client_ID As String, ByVal Client_Pass As String)
            ' Forwards with Nothing as userState.
            Me.CheckCreditsAsync(Client_ID, Client_Pass, Nothing)
        End Sub
        
        Public Overloads Sub CheckCreditsAsync(ByVal Client_ID As String, ByVal Client_Pass As String, ByVal userState As Object)
            If (Me.CheckCreditsOperationCompleted Is Nothing) Then
                ' Created on first use and reused after that.
                Me.CheckCreditsOperationCompleted = AddressOf Me.OnCheckCreditsOperationCompleted
            End If
            ' A two-element array, matching CheckCredits above.
            Me.InvokeAsync("CheckCredits", New Object() {Client_ID, Client_Pass}, Me.CheckCreditsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckCreditsOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is dropped.
            If (Not (Me.CheckCreditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the fields from the background call unchanged.
                RaiseEvent CheckCreditsCompleted(Me, New CheckCreditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This cancels the pending background call started with this same userState object; its
        ''' completion event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base CancelAsync is Protected. This public member only forwards to it, so
            ' callers outside the class can cancel.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Both the constructor and the Url setter depend on this test, so changing it changes when
        ''' default credentials are switched on or off.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address returns False without being parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A missing address counts as not local. The constructor then treats it like a
                ' remote address and marks credentials as explicit.
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string, so
            ' any address passed through here must be absolute.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Only this branch returns True, so the automatic credential handling applies just
                ' to localhost on a port of 1024 or higher.
                Return true
            End If
            ' Any other host or lower port falls through to here.
            Return false
        End Function
    End Class
    
End Namespace

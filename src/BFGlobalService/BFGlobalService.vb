Namespace BFGlobalService
    
    ''' <summary>
    ''' Client proxy for a SOAP web service. The base SoapHttpClientProtocol handles the XML
    ''' serialization and the HTTP transport, and each public function maps one service operation
    ''' onto a blocking Invoke call. The XmlInclude entries let the serializer accept types derived
    ''' from APIRequest and APIResponse wherever those base types are declared. DebuggerStepThrough
    ''' makes the debugger step over these members, so breakpoints belong in the calling code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIResponse)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BFGlobalService", [Namespace]:="http://www.betfair.com/publicapi/v3/BFGlobalService/")>  _
    Public Class BFGlobalService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each new instance reads its endpoint once, here. A caller that needs a different
        ''' endpoint can assign Url after construction and before the first call.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The address comes from application settings, so pointing the client at another
            ' server is a configuration change. The setting name must match one declared in the
            ' project's settings, or this line stops compiling.
            Me.Url = My.MySettings.Default.BFAlerts_BFGlobalService_BFGlobalService
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped style: the request object is written inside a wrapper element
        ''' named after the operation in the service namespace. The reply's Result element may be
        ''' xsi:nil, which deserializes to Nothing rather than raising an error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("login", RequestNamespace:="http://www.betfair.com/publicapi/v3/BFGlobalService/", ResponseNamespace:="http://www.betfair.com/publicapi/v3/BFGlobalService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function login(ByVal request As LoginReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> LoginResp
            ' Invoke serializes the request, posts it with the SOAPAction "login" and blocks until
            ' the reply is parsed. A SOAP fault surfaces as a SoapException and a transport
            ' failure as a WebException, so callers need their own Try block around this call.
            Dim results() As Object = Me.Invoke("login", New Object() {request})
            ' The first slot of the result array holds the operation's return value. The cast
            ' yields Nothing when the Result element was nil, so check for Nothing before reading
            ' the response.
            Return CType(results(0),LoginResp)
        End Function
        
        ''' <summary>
        ''' Uses the same wrapped binding as login. Only the action name and the request and
        ''' response types change, so the three operations differ solely in what they put on the
        ''' wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getActiveEventTypes", RequestNamespace:="http://www.betfair.com/publicapi/v3/BFGlobalService/", ResponseNamespace:="http://www.betfair.com/publicapi/v3/BFGlobalService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getActiveEventTypes(ByVal request As GetEventTypesReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetEventTypesResp
            ' The name passed to Invoke must match this function's own name, because the base
            ' class finds the operation's serialization mapping by that name. A mismatch throws at
            ' call time, not at compile time.
            Dim results() As Object = Me.Invoke("getActiveEventTypes", New Object() {request})
            Return CType(results(0),GetEventTypesResp)
        End Function
        
        ''' <summary>
        ''' Each call is a separate blocking HTTP round trip, and nothing is cached here, so
        ''' repeated calls with the same request go to the server every time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getEvents", RequestNamespace:="http://www.betfair.com/publicapi/v3/BFGlobalService/", ResponseNamespace:="http://www.betfair.com/publicapi/v3/BFGlobalService/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEvents(ByVal request As GetEventsReq) As <System.Xml.Serialization.XmlElementAttribute("Result", IsNullable:=true)> GetEventsResp
            ' Invoke runs on the calling thread. Called from a UI thread, it freezes the interface
            ' until the reply arrives or the proxy's Timeout expires.
            Dim results() As Object = Me.Invoke("getEvents", New Object() {request})
            Return CType(results(0),GetEventsResp)
        End Function
    End Class
    
    ''' <summary>
    ''' Declares no members, so on the wire it carries only what APIRequest defines. The XmlType
    ''' namespace puts its type name in the types namespace, which is separate from the service
    ''' namespace used for the operation wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetPaymentCardReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class DeletePaymentCardReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class UpdatePaymentCardReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class WithdrawToPaymentCardReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class TransferFundsReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SelfExcludeReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ConvertCurrencyReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetCurrenciesReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' A distinct type beside GetCurrenciesReq, so both names can coexist in the types namespace.
    ''' The serializer tells the two apart only by type name, so renaming either one changes the XML
    ''' it emits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetCurrenciesV2Req
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ViewReferAndEarnReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ViewProfileReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ViewProfileV2Req
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ModifyProfileReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class CreateAccountReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' On the response side, this derives from APIResponse and declares nothing of its own.
    ''' Deserializing a reply into it fills only base-class members, and by default the serializer
    ''' skips any reply elements it has no member for.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class UpdatePaymentCardResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetPaymentCardResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class WithdrawToPaymentCardResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class TransferFundsResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SelfExcludeResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ConvertCurrencyResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetCurrenciesResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetCurrenciesV2Resp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ViewReferAndEarnResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ViewProfileV2Resp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ViewProfileResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ModifyProfileResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class CreateAccountResp
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ForgotPasswordResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Enum members serialize by name, so the XML text must match a member name exactly, including
    ''' case. A reply carrying an unknown string makes deserialization throw
    ''' InvalidOperationException. Values count up from 0 in declaration order, so OK is 0 and is
    ''' the default: a field that is never filled reads as OK.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum APIErrorEnum
        OK
        INTERNAL_ERROR
        EXCEEDED_THROTTLE
        USER_NOT_SUBSCRIBED_TO_PRODUCT
        SUBSCRIPTION_INACTIVE_OR_SUSPENDED
        VENDOR_SOFTWARE_INACTIVE
        VENDOR_SOFTWARE_INVALID
        SERVICE_NOT_AVAILABLE_IN_PRODUCT
        NO_SESSION
        TOO_MANY_REQUESTS
        PRODUCT_REQUIRES_FUNDED_ACCOUNT
        ''' <summary>
        ''' This last member has value 11 (OK is 0, INTERNAL_ERROR 1, and so on). Any value stored
        ''' as an Integer depends on this order, so new members belong at the end.
        ''' </summary>
        SERVICE_NOT_AVAILABLE_FOR_LOGIN_STATUS
    End Enum
    
    ''' <summary>
    ''' A code set separate from APIErrorEnum, so values must not be converted between the two by
    ''' number. OK is 0 in both, but 1 is INTERNAL_ERROR there and FAILED_MESSAGE here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum LoginErrorEnum
        OK
        FAILED_MESSAGE
        INVALID_USERNAME_OR_PASSWORD
        USER_NOT_ACCOUNT_OWNER
        INVALID_VENDOR_SOFTWARE_ID
        INVALID_PRODUCT
        INVALID_LOCATION
        LOGIN_FAILED_ACCOUNT_LOCKED
        ACCOUNT_SUSPENDED
        ACCOUNT_CLOSED
        LOGIN_RESTRICTED_LOCATION
        LOGIN_UNAUTHORIZED
        ''' <summary>
        ''' Value 12, counting OK as 0 through LOGIN_UNAUTHORIZED as 11.
        ''' </summary>
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' NO_RESULTS and INVALID_LOCALE_DEFAULTING_TO_ENGLISH are non-OK members. A check that treats
    ''' anything other than OK as failure therefore rejects these as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum GetEventsErrorEnum
        OK
        INVALID_EVENT_ID
        NO_RESULTS
        INVALID_LOCALE_DEFAULTING_TO_ENGLISH
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' The wire values are the one-letter names exactly as written. The default is O, not
    ''' NOT_APPLICABLE, so an unset field reads as O.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum MarketTypeEnum
        O
        L
        R
        A
        NOT_APPLICABLE
    End Enum
    
    ''' <summary>
    ''' Has neither an OK member nor a NOT_APPLICABLE member, so an unset field silently reads as D,
    ''' the first member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum MarketTypeVariantEnum
        D
        ASL
        ADL
    End Enum
    
    ''' <summary>
    ''' The default is VISA (0), and matching is case-sensitive, so a reply spelled in lower case
    ''' fails to deserialize instead of mapping to a member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum CardTypeEnum
        VISA
        MASTERCARD
        VISADB
        SOLO
        MAESTRO
        LASER
        ELECTRON
    End Enum
    
    ''' <summary>
    ''' LOCKED is value 0 and therefore the default, so a status that was never set reads as locked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum PaymentCardStatusEnum
        LOCKED
        UNLOCKED
    End Enum
    
    ''' <summary>
    ''' Not marked Flags; members run from 0 to 11. Combining them with Or silently gives another
    ''' member or an invalid value. For example, GET_PAYMENT_CARD (3) Or UPDATE_PAYMENT_CARD (4) is
    ''' 7, which is LOGOUT. LOGIN (6) Or GET_EVENTS (9) is 15, which has no member, and the
    ''' serializer refuses to write it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum ServiceEnum
        ADD_PAYMENT_CARD
        DELETE_PAYMENT_CARD
        DEPOSIT_FROM_PAYMENT_CARD
        GET_PAYMENT_CARD
        UPDATE_PAYMENT_CARD
        WITHDRAW_TO_PAYMENT_CARD
        LOGIN
        LOGOUT
        KEEP_ALIVE
        GET_EVENTS
        GET_EVENT_TYPES
        GET_SUBSCRIPTION_INFO
    End Enum
    
    ''' <summary>
    ''' ACTIVE is 0, so an unset field reads as ACTIVE. Code that must tell "not reported" apart
    ''' from "active" cannot rely on this value alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum SubscriptionStatusEnum
        ACTIVE
        INACTIVE
        SUSPENDED
    End Enum
    
    ''' <summary>
    ''' Values run from WEEKLY (0) to ANNUALLY (3). WEEKLY is therefore what an uninitialized field
    ''' holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum BillingPeriodEnum
        WEEKLY
        MONTHLY
        QUARTERLY
        ANNUALLY
    End Enum
    
    ''' <summary>
    ''' Has no OK member; the default value is INVALID_DOB. Some names also occur in other enums at
    ''' different positions. INVALID_PASSWORD is 12 here but 1 in ModifyPasswordErrorEnum, so
    ''' convert by name, for example with [Enum].Parse, never by integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum LIMBValidationErrorsEnum
        INVALID_DOB
        INVALID_ADDRESS_LINE1
        INVALID_ADDRESS_LINE2
        INVALID_ADDRESS_LINE3
        INVALID_CITY
        INVALID_COUNTY_STATE
        INVALID_COUNTRY_OF_RESIDENCE
        INVALID_POSTCODE
        INVALID_HOME_TELEPHONE
        INVALID_WORK_TELEPHONE
        INVALID_MOBILE_TELEPHONE
        INVALID_EMAIL
        INVALID_PASSWORD
        INVALID_NEW_PASSWORD
        INVALID_CHAT_NAME
        CHAT_NAME_UNAVAILABLE
    End Enum
    
    ''' <summary>
    ''' NO_REPLY is 0, so an object built without setting this field carries NO_REPLY.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum PrivacyPolicyChangeResponseEnum
        NO_REPLY
        ACCEPT_CHANGES
        REJECT_CHANGES
    End Enum
    
    ''' <summary>
    ''' The shared names sit at different positions than in DeletePaymentCardErrorEnum.
    ''' INVALID_PASSWORD is 4 here but 2 there, so an integer cast between the two lands on the
    ''' wrong member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum AddPaymentCardErrorEnum
        OK
        INVALID_CARD_DETAILS
        INVALID_CARD_CV2
        INVALID_EXPIRY_DATE
        INVALID_PASSWORD
        DUPLICATE_CARD
        CARD_NOT_VALID_FOR_ACCOUNT_CURRENCY
        ACCOUNT_INACTIVE
        UNAUTHORIZED
        API_ERROR
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum DeletePaymentCardErrorEnum
        OK
        INVALID_CARD_DETAILS
        INVALID_PASSWORD
        CARD_NOT_DELETED
        ACCOUNT_INACTIVE
        UNAUTHORIZED
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' Has only two members, so any result that is not OK is API_ERROR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum LogoutErrorEnum
        OK
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' PASSWORDS_DONT_MATCH is value 3 and API_ERROR is 5. Inserting a member before them shifts
    ''' every stored number that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum ModifyPasswordErrorEnum
        OK
        INVALID_PASSWORD
        INVALID_NEW_PASSWORD
        PASSWORDS_DONT_MATCH
        ACCOUNT_SUSPENDED
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' Members run from OK (0) to API_ERROR (10). CARD_AMOUNT_OUTSIDE_LIMIT and
    ''' DEPOSIT_LIMIT_EXCEEDED are distinct values, so handling one does not cover the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum PaymentsErrorEnum
        OK
        INVALID_PASSWORD
        INVALID_AMOUNT
        CARD_NOT_FOUND
        CARD_EXPIRED
        CARD_LOCKED
        CARD_AMOUNT_OUTSIDE_LIMIT
        DEPOSIT_LIMIT_EXCEEDED
        INVALID_CARD_CV2
        ACCOUNT_SUSPENDED
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' Has the same two member names as LogoutErrorEnum, but it is a different type. Under Option
    ''' Strict, a value of one must be converted explicitly before it can be assigned to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum RetrieveLIMBMessageErrorEnum
        OK
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' CHAT_NAME_UNAVAILABLE is 2 here but 15 in LIMBValidationErrorsEnum, the same hazard as with
    ''' the other repeated names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum SetChatNameErrorEnum
        OK
        INVALID_PASSWORD
        CHAT_NAME_UNAVAILABLE
        CANNOT_CHANGE_CHAT_NAME
        ACCOUNT_SUSPENDED
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' As in the other error sets, OK is 0, so a response whose code was never set reads as
    ''' success. VALIDATION_ERRORS is 1 and API_ERROR is 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Enum SubmitLIMBMessageErrorEnum
        OK
        VALIDATION_ERRORS
        INVALID_PASSWORD
        API_ERROR
    End Enum
    
End Namespace

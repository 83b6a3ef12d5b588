Namespace BETDAQ
    
    ''' <summary>
    ''' Derives from SoapHeader, so a SOAP client proxy can carry an instance in the envelope header
    ''' of each call. It declares nothing of its own, so its only settings are those inherited from
    ''' SoapHeader, such as MustUnderstand and Actor. XmlRoot gives it the class name as element
    ''' name in the shared API namespace and marks that root as not nillable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/", IsNullable:=false)>  _
    Public Class ExternalApiHeader
        Inherits System.Web.Services.Protocols.SoapHeader
    End Class
    
    ''' <summary>
    ''' Common base for every response class in this namespace, so code that only needs to accept
    ''' some reply can take a BaseResponse. No request class derives from it. It declares no
    ''' members. XmlSerializer serializes base members ahead of derived ones, so anything added here
    ''' appears first in every reply. No XmlInclude attributes are declared, so a derived instance
    ''' held in a BaseResponse-typed member serializes only if that derived type is made known to
    ''' the serializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class BaseResponse
    End Class
    
    ''' <summary>
    ''' Stands apart from the request and response pairs: it has no base type and no completion
    ''' handler or args class here. With no members, an Order element deserializes to an empty
    ''' instance, because XmlSerializer skips child elements it has no member for rather than
    ''' failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class Order
    End Class
    
    ''' <summary>
    ''' Request half of the ListSelectionsChangedSince pair. Like every request class here it has no
    ''' base type and no members, so it serializes as an element with no child content. The implicit
    ''' public parameterless constructor is what XmlSerializer needs to create it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListSelectionsChangedSinceRequest
    End Class
    
    ''' <summary>
    ''' Reply half of the pair. ListSelectionsChangedSinceCompletedEventArgs.Result casts the first
    ''' raw result to exactly this type, so a reply of any other class makes that cast throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListSelectionsChangedSinceResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Outgoing message for ListTopLevelEvents. XmlType sets a namespace but no TypeName, so the
    ''' class name itself becomes the XML type name, and renaming the class changes the serialized
    ''' contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListTopLevelEventsRequest
    End Class
    
    ''' <summary>
    ''' Returned through ListTopLevelEventsCompletedEventArgs.Result. Because it inherits
    ''' BaseResponse, it can also be passed wherever the common base is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListTopLevelEventsResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for the with-selections subtree call. It is a distinct type from
    ''' GetEventSubTreeNoSelectionsRequest, so the two cannot stand in for each other even though
    ''' both are empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetEventSubTreeWithSelectionsRequest
    End Class
    
    ''' <summary>
    ''' Reply for the with-selections subtree call. SerializableAttribute lets runtime formatters
    ''' copy it, and this works separately from the XML attributes that control SOAP serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetEventSubTreeWithSelectionsResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for the no-selections subtree call. Binding matches on namespace as well as name, so
    ''' an element with this local name in another namespace does not map to this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetEventSubTreeNoSelectionsRequest
    End Class
    
    ''' <summary>
    ''' Sibling of GetEventSubTreeWithSelectionsResponse under BaseResponse. Sharing the base does
    ''' not make them convertible, so CType between the two throws InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetEventSubTreeNoSelectionsResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for GetMarketInformation. DebuggerStepThrough makes the debugger step over its
    ''' implicit constructor instead of stopping inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetMarketInformationRequest
    End Class
    
    ''' <summary>
    ''' Reply read from GetMarketInformationCompletedEventArgs.Result. With no members and no Equals
    ''' override, two instances compare equal only when they are the same object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetMarketInformationResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ListMarketWithdrawalHistory. The class is not sealed. A subclass passed where
    ''' this type is expected serializes only if XmlSerializer knows that subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListMarketWithdrawalHistoryRequest
    End Class
    
    ''' <summary>
    ''' Reply for ListMarketWithdrawalHistory, unpacked by the matching completion args. Its XML
    ''' type name comes from the class name, in the same namespace as every other type here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListMarketWithdrawalHistoryResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for GetPrices. It has no fields, so each new instance is identical, and one instance
    ''' can be reused for repeated calls without carrying state between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetPricesRequest
    End Class
    
    ''' <summary>
    ''' Reply for GetPrices. GetPricesCompletedEventArgs.Result may hand back Nothing instead of an
    ''' instance when the raw result is Nothing, so callers check before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetPricesResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for GetOddsLadder. DesignerCategory("code") makes the IDE open the class in code
    ''' view rather than a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetOddsLadderRequest
    End Class
    
    ''' <summary>
    ''' Reply for GetOddsLadder. It inherits BaseResponse and adds no members, so its serialized
    ''' content is exactly what the base contributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetOddsLadderResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for GetCurrentSelectionSequenceNumber. As with its siblings, it is a plain class
    ''' with no base, so it is not usable where a BaseResponse is required.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetCurrentSelectionSequenceNumberRequest
    End Class
    
    ''' <summary>
    ''' Reply for GetCurrentSelectionSequenceNumber, produced by a cast in the matching completion
    ''' args; that cast succeeds for this type or any subclass of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetCurrentSelectionSequenceNumberResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ListBootstrapOrders. A public read/write field or property added later would be
    ''' serialized in declaration order inside this element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListBootstrapOrdersRequest
    End Class
    
    ''' <summary>
    ''' Reply for ListBootstrapOrders. Public and non-abstract with a parameterless constructor, so
    ''' XmlSerializer can create it while reading a reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListBootstrapOrdersResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ListOrdersChangedSince, the order-side counterpart of
    ''' ListSelectionsChangedSinceRequest. The two are unrelated types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListOrdersChangedSinceRequest
    End Class
    
    ''' <summary>
    ''' Reply for ListOrdersChangedSince. Handlers receive it typed through
    ''' ListOrdersChangedSinceCompletedEventArgs, so no cast from BaseResponse is needed there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListOrdersChangedSinceResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for the no-receipt order placement call. It is separate from
    ''' PlaceOrdersWithReceiptRequest, so code choosing a variant must build the matching type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class PlaceOrdersNoReceiptRequest
    End Class
    
    ''' <summary>
    ''' Reply for the no-receipt placement call. Its completion args cast only to this type, so a
    ''' with-receipt reply delivered here would throw InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class PlaceOrdersNoReceiptResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for the with-receipt placement call. It has the same attributes and namespace as the
    ''' no-receipt request and differs from it only by class name on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class PlaceOrdersWithReceiptRequest
    End Class
    
    ''' <summary>
    ''' Reply for the with-receipt placement call, unpacked by
    ''' PlaceOrdersWithReceiptCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class PlaceOrdersWithReceiptResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for CancelOrders. One of three separate cancel request types here (this,
    ''' CancelAllOrders and CancelAllOrdersOnMarket), none related by inheritance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class CancelOrdersRequest
    End Class
    
    ''' <summary>
    ''' Reply for CancelOrders. It derives from BaseResponse, so a shared reply handler can take it
    ''' alongside the other cancel replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class CancelOrdersResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for CancelAllOrders. It has no members, so an instance carries nothing beyond its
    ''' element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class CancelAllOrdersRequest
    End Class
    
    ''' <summary>
    ''' Reply for CancelAllOrders. Serializable plus the XML attributes allow both runtime and SOAP
    ''' serialization of the same instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class CancelAllOrdersResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for CancelAllOrdersOnMarket. It declares nothing that names a market, so serializing
    ''' an instance writes no market content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class CancelAllOrdersOnMarketRequest
    End Class
    
    ''' <summary>
    ''' Reply for CancelAllOrdersOnMarket, returned by the Result property of the matching
    ''' completion args after the error and cancellation checks pass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class CancelAllOrdersOnMarketResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for GetAccountBalances. Instances are created with New and have no required setup
    ''' before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetAccountBalancesRequest
    End Class
    
    ''' <summary>
    ''' Reply for GetAccountBalances. XmlType places it in the shared namespace, and deserialization
    ''' maps an element to this class only under that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetAccountBalancesResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ListAccountPostings. It has no base type, unlike the paired reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListAccountPostingsRequest
    End Class
    
    ''' <summary>
    ''' Reply for ListAccountPostings. Reaching it through
    ''' ListAccountPostingsCompletedEventArgs.Result throws if the call failed, so it is never read
    ''' from a failed call that way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListAccountPostingsResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for UpdateOrdersNoReceipt. No with-receipt update type is declared alongside it,
    ''' unlike the placement calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class UpdateOrdersNoReceiptRequest
    End Class
    
    ''' <summary>
    ''' Reply for UpdateOrdersNoReceipt. Renaming it would change both its XML type name and the
    ''' cast target in the matching completion args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class UpdateOrdersNoReceiptResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for GetOrderDetails. With no members, every instance serializes to the same empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetOrderDetailsRequest
    End Class
    
    ''' <summary>
    ''' Reply for GetOrderDetails. It can be handled through BaseResponse as well as through its own
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class GetOrderDetailsResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ChangePassword. The class holds no fields, so an instance keeps no data between
    ''' uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ChangePasswordRequest
    End Class
    
    ''' <summary>
    ''' Reply for ChangePassword. It is unpacked by ChangePasswordCompletedEventArgs.Result with the
    ''' same cast pattern as every other reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ChangePasswordResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for SuspendFromTrading. It is paired with UnsuspendFromTradingRequest by name only;
    ''' nothing in the types links them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendFromTradingRequest
    End Class
    
    ''' <summary>
    ''' Reply for SuspendFromTrading. It shares BaseResponse with every other reply but cannot be
    ''' cast to UnsuspendFromTradingResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendFromTradingResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for UnsuspendFromTrading. Like the others, it is serialized by the element name
    ''' derived from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class UnsuspendFromTradingRequest
    End Class
    
    ''' <summary>
    ''' Reply for UnsuspendFromTrading, delivered to UnsuspendFromTradingCompletedEventHandler
    ''' subscribers through the typed args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class UnsuspendFromTradingResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for SuspendOrders. The types here define four suspend variants (orders, all on a
    ''' market, all, and from trading), each with its own request class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendOrdersRequest
    End Class
    
    ''' <summary>
    ''' Reply for SuspendOrders. It has its own completion args, so handlers for the different
    ''' suspend variants are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendOrdersResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for SuspendAllOrdersOnMarket. Being empty, it depends on no state set up beforehand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendAllOrdersOnMarketRequest
    End Class
    
    ''' <summary>
    ''' Reply for SuspendAllOrdersOnMarket. It inherits BaseResponse, so base members added later
    ''' flow into it automatically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendAllOrdersOnMarketResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for UnsuspendOrders. No UnsuspendAllOrders type is declared here alongside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class UnsuspendOrdersRequest
    End Class
    
    ''' <summary>
    ''' Reply for UnsuspendOrders, obtained through UnsuspendOrdersCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class UnsuspendOrdersResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for SuspendAllOrders. It is a different type from SuspendAllOrdersOnMarketRequest
    ''' even though the names overlap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendAllOrdersRequest
    End Class
    
    ''' <summary>
    ''' Reply for SuspendAllOrders. The cast in its completion args rejects
    ''' SuspendAllOrdersOnMarketResponse, since neither derives from the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class SuspendAllOrdersResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ListBlacklistInformation. It has no base type and no members, and gets the
    ''' shared namespace through XmlType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListBlacklistInformationRequest
    End Class
    
    ''' <summary>
    ''' Reply for ListBlacklistInformation. It derives from BaseResponse like all replies here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ListBlacklistInformationResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for RegisterHeartbeat. It is one of three heartbeat request types here (register,
    ''' change, deregister), each unrelated to the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class RegisterHeartbeatRequest
    End Class
    
    ''' <summary>
    ''' Reply for RegisterHeartbeat, returned from RegisterHeartbeatCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class RegisterHeartbeatResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for ChangeHeartbeatRegistration. Being an empty class, it carries no registration
    ''' settings of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ChangeHeartbeatRegistrationRequest
    End Class
    
    ''' <summary>
    ''' Reply for ChangeHeartbeatRegistration. Its cast target in the completion args is this exact
    ''' type or a subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class ChangeHeartbeatRegistrationResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for DeregisterHeartbeat. It serializes to an empty element in the shared namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class DeregisterHeartbeatRequest
    End Class
    
    ''' <summary>
    ''' Reply for DeregisterHeartbeat. It can be handled through BaseResponse together with the
    ''' other heartbeat replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class DeregisterHeartbeatResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Request for Pulse. Like every request class here, it has no base and no members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class PulseRequest
    End Class
    
    ''' <summary>
    ''' Reply for Pulse, the last request/reply pair; it is unpacked by
    ''' PulseCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.GlobalBettingExchange.com/ExternalAPI/")>  _
    Public Class PulseResponse
        Inherits BaseResponse
    End Class
    
    ''' <summary>
    ''' Subscribers must match this signature to receive completion of a ListSelectionsChangedSince
    ''' call. The second argument is the typed args class below rather than plain
    ''' AsyncCompletedEventArgs, so handlers get the reply without casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListSelectionsChangedSinceCompletedEventHandler(ByVal sender As Object, ByVal e As ListSelectionsChangedSinceCompletedEventArgs)
    
    ''' <summary>
    ''' Carries the outcome of one asynchronous ListSelectionsChangedSince call. Error, Cancelled
    ''' and UserState come from the AsyncCompletedEventArgs base; this class adds only the decoded
    ''' reply. DebuggerStepThrough means stepping into Result does not stop inside the getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListSelectionsChangedSinceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the call, in order. Only element 0 is ever read, and it is expected
        ''' to hold the ListSelectionsChangedSinceResponse.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args. The array reference is
        ''' stored as passed, so later writes into that same array show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores Error, Cancelled and UserState, which any handler can
            ' read before touching Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListSelectionsChangedSinceResponse
            Get
                ' Throws before the cast if the call failed or was cancelled. An Error is rethrown
                ' wrapped in a TargetInvocationException, and a cancelled call raises
                ' InvalidOperationException. Handlers should test Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' CType returns Nothing for a Nothing element and throws InvalidCastException for
                ' any other type. An empty array fails with IndexOutOfRangeException, and a
                ' Nothing array with NullReferenceException. Example: results = {r}, where r is a
                ' ListSelectionsChangedSinceResponse, returns r itself.
                Return CType(Me.results(0),ListSelectionsChangedSinceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ListTopLevelEvents completion. Because it is a delegate, several handlers
    ''' can be combined, and each receives the same args instance and so the same reply object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListTopLevelEventsCompletedEventHandler(ByVal sender As Object, ByVal e As ListTopLevelEventsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ListTopLevelEvents. UserState returns the token the caller gave when
    ''' starting the call, which lets one handler tell overlapping calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListTopLevelEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListTopLevelEventsResponse
            Get
                ' Error takes priority over cancellation: if both are set, the
                ' TargetInvocationException wrapping Error is the one thrown.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListTopLevelEventsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetEventSubTreeWithSelections completion. Its args type differs from the
    ''' no-selections variant, so one method cannot serve both events without a looser parameter
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetEventSubTreeWithSelectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventSubTreeWithSelectionsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for the with-selections subtree call. They have the same shape as every
    ''' other args class here: one stored array and one typed Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEventSubTreeWithSelectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEventSubTreeWithSelectionsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read casts the same stored element again, so repeated reads return the same
                ' object. A handler that changes it affects what later handlers see.
                Return CType(Me.results(0),GetEventSubTreeWithSelectionsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetEventSubTreeNoSelections completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetEventSubTreeNoSelectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventSubTreeNoSelectionsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for the no-selections subtree call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEventSubTreeNoSelectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A one-dimensional Object array. Its length is decided by whoever builds the args, not by
        ''' this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments pass straight through. A non-Nothing exception marks the call as failed even
        ''' if results also holds a reply, and Result then throws instead of returning that reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEventSubTreeNoSelectionsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetEventSubTreeNoSelectionsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetMarketInformation completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetMarketInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetMarketInformationCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetMarketInformation. Cancelled and Error can be read without triggering
    ''' any exception; only Result can throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMarketInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only with no setter, so the reply can be supplied only through the constructor's
        ''' results array.
        ''' </summary>
        Public ReadOnly Property Result() As GetMarketInformationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketInformationResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ListMarketWithdrawalHistory completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListMarketWithdrawalHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As ListMarketWithdrawalHistoryCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ListMarketWithdrawalHistory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListMarketWithdrawalHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListMarketWithdrawalHistoryResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: if results(0) holds a GetPricesResponse, CType still throws
                ' InvalidCastException. Both types derive from BaseResponse, but they are
                ' siblings, not base and derived.
                Return CType(Me.results(0),ListMarketWithdrawalHistoryResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetPrices completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetPricesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPricesCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetPrices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPricesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetPricesResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing}, with no error and no cancellation, makes Result
                ' return Nothing. A successful call therefore still needs a null check before its
                ' reply is used.
                Return CType(Me.results(0),GetPricesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetOddsLadder completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetOddsLadderCompletedEventHandler(ByVal sender As Object, ByVal e As GetOddsLadderCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetOddsLadder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOddsLadderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is handed to the base as given, Nothing included, and comes back unchanged
        ''' through UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetOddsLadderResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetOddsLadderResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetCurrentSelectionSequenceNumber completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetCurrentSelectionSequenceNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentSelectionSequenceNumberCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetCurrentSelectionSequenceNumber.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCurrentSelectionSequenceNumberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCurrentSelectionSequenceNumberResponse
            Get
                ' Example: Cancelled = True with Error = Nothing throws InvalidOperationException
                ' here, and results is never indexed, so even a Nothing array causes no further
                ' error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetCurrentSelectionSequenceNumberResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ListBootstrapOrders completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListBootstrapOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As ListBootstrapOrdersCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ListBootstrapOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListBootstrapOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so outside code can reach element 0 only through Result, and no other element
        ''' at all.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListBootstrapOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListBootstrapOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ListOrdersChangedSince completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListOrdersChangedSinceCompletedEventHandler(ByVal sender As Object, ByVal e As ListOrdersChangedSinceCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ListOrdersChangedSince.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListOrdersChangedSinceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListOrdersChangedSinceResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast accepts a ListOrdersChangedSinceResponse or a subclass. Its
                ' selection-side counterpart, ListSelectionsChangedSinceResponse, is rejected.
                Return CType(Me.results(0),ListOrdersChangedSinceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for no-receipt order placement completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub PlaceOrdersNoReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceOrdersNoReceiptCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for the no-receipt placement call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceOrdersNoReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceOrdersNoReceiptResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts only to the no-receipt reply. A with-receipt reply placed in element 0
                ' makes this throw InvalidCastException.
                Return CType(Me.results(0),PlaceOrdersNoReceiptResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for with-receipt order placement completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub PlaceOrdersWithReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As PlaceOrdersWithReceiptCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for the with-receipt placement call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaceOrdersWithReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceOrdersWithReceiptResponse
            Get
                ' Reading Result from a failed call rethrows the stored Error inside a
                ' TargetInvocationException; inspect InnerException for the original failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PlaceOrdersWithReceiptResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for CancelOrders completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub CancelOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As CancelOrdersCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for CancelOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CancelOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for CancelAllOrders completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub CancelAllOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As CancelAllOrdersCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for CancelAllOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelAllOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelAllOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {x, y} returns x cast to CancelAllOrdersResponse; y is kept
                ' in the array but never exposed.
                Return CType(Me.results(0),CancelAllOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for CancelAllOrdersOnMarket completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub CancelAllOrdersOnMarketCompletedEventHandler(ByVal sender As Object, ByVal e As CancelAllOrdersOnMarketCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for CancelAllOrdersOnMarket.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CancelAllOrdersOnMarketCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelAllOrdersOnMarketResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CancelAllOrdersOnMarketResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetAccountBalances completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetAccountBalancesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccountBalancesCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetAccountBalances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAccountBalancesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetAccountBalancesResponse
            Get
                ' Runs on every read, so a failed call throws each time Result is read, not only
                ' the first time.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetAccountBalancesResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ListAccountPostings completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListAccountPostingsCompletedEventHandler(ByVal sender As Object, ByVal e As ListAccountPostingsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ListAccountPostings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListAccountPostingsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListAccountPostingsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListAccountPostingsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for UpdateOrdersNoReceipt completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub UpdateOrdersNoReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateOrdersNoReceiptCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for UpdateOrdersNoReceipt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateOrdersNoReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateOrdersNoReceiptResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateOrdersNoReceiptResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for GetOrderDetails completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GetOrderDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for GetOrderDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOrderDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetOrderDetailsResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetOrderDetailsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ChangePassword completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ChangePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangePasswordCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ChangePassword.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangePasswordResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangePasswordResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for SuspendFromTrading completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub SuspendFromTradingCompletedEventHandler(ByVal sender As Object, ByVal e As SuspendFromTradingCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for SuspendFromTrading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SuspendFromTradingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SuspendFromTradingResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SuspendFromTradingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for UnsuspendFromTrading completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub UnsuspendFromTradingCompletedEventHandler(ByVal sender As Object, ByVal e As UnsuspendFromTradingCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for UnsuspendFromTrading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnsuspendFromTradingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UnsuspendFromTradingResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UnsuspendFromTradingResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for SuspendOrders completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub SuspendOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As SuspendOrdersCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for SuspendOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SuspendOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SuspendOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SuspendOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for SuspendAllOrdersOnMarket completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub SuspendAllOrdersOnMarketCompletedEventHandler(ByVal sender As Object, ByVal e As SuspendAllOrdersOnMarketCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for SuspendAllOrdersOnMarket.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SuspendAllOrdersOnMarketCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SuspendAllOrdersOnMarketResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SuspendAllOrdersOnMarketResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for UnsuspendOrders completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub UnsuspendOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As UnsuspendOrdersCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for UnsuspendOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnsuspendOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UnsuspendOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UnsuspendOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for SuspendAllOrders completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub SuspendAllOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As SuspendAllOrdersCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for SuspendAllOrders.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SuspendAllOrdersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SuspendAllOrdersResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast rejects a SuspendAllOrdersOnMarketResponse, since neither reply type
                ' derives from the other.
                Return CType(Me.results(0),SuspendAllOrdersResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ListBlacklistInformation completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ListBlacklistInformationCompletedEventHandler(ByVal sender As Object, ByVal e As ListBlacklistInformationCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ListBlacklistInformation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListBlacklistInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListBlacklistInformationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListBlacklistInformationResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for RegisterHeartbeat completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub RegisterHeartbeatCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterHeartbeatCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for RegisterHeartbeat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterHeartbeatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RegisterHeartbeatResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RegisterHeartbeatResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for ChangeHeartbeatRegistration completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ChangeHeartbeatRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeHeartbeatRegistrationCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for ChangeHeartbeatRegistration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChangeHeartbeatRegistrationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChangeHeartbeatRegistrationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChangeHeartbeatRegistrationResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for DeregisterHeartbeat completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub DeregisterHeartbeatCompletedEventHandler(ByVal sender As Object, ByVal e As DeregisterHeartbeatCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for DeregisterHeartbeat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeregisterHeartbeatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DeregisterHeartbeatResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeregisterHeartbeatResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler type for Pulse completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub PulseCompletedEventHandler(ByVal sender As Object, ByVal e As PulseCompletedEventArgs)
    
    ''' <summary>
    ''' Completion args for Pulse. The pattern is the same as every other args class here: the base
    ''' carries the outcome flags, and Result checks them before casting element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PulseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PulseResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {p}, where p is a PulseResponse, with Error = Nothing and
                ' Cancelled = False, returns p. Any other class in element 0 throws
                ' InvalidCastException.
                Return CType(Me.results(0),PulseResponse)
            End Get
        End Property
    End Class
    
End Namespace

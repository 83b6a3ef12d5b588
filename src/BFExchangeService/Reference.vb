Option Strict Off
Option Explicit On

Namespace BFExchangeService
    
    ''' <summary>
    ''' Abstract root of every request message in this namespace; only the derived classes below are
    ''' ever instantiated. The XmlIncludeAttribute list tells XmlSerializer which subclasses may
    ''' appear where an APIRequest is declared, so it can write an xsi:type naming the concrete
    ''' class. A new request subclass left off this list fails to serialize through an
    ''' APIRequest-typed member, with an InvalidOperationException saying the type was not expected.
    ''' The request and response lists name matching pairs in the same order, which makes a missing
    ''' partner easy to spot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSilksReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSilksV2Req)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountFundsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(HeartbeatReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelBetsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelBetsByMarketReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateBetsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceBetsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketInfoReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketPricesReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompleteMarketPricesCompressedReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketTradedVolumeCompressedReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketPricesCompressedReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAllMarketsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInPlayMarketsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPrivateMarketsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrentBetsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrentBetsLiteReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMUBetsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMUBetsLiteReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDetailedAvailableMktDepthReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketTradedVolumeReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetHistoryReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountStatementReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketProfitAndLossReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCouponReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetLiteReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetMatchesLiteReq))>  _
    Public MustInherit Class APIRequest
        
        ''' <summary>
        ''' Backing store for the header that every request subclass inherits. It starts as Nothing,
        ''' so a request built without assigning a header carries no session token at all.
        ''' </summary>
        Private headerField As APIRequestHeader
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing header serialize as an element marked xsi:nil="true"
        ''' instead of being left out. Form Unqualified writes the element name without a namespace
        ''' prefix, matching the other elements declared here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property header() As APIRequestHeader
            Get
                ' Returns the same header object that was assigned, not a copy, so changing its
                ' sessionToken later changes what this request sends.
                Return Me.headerField
            End Get
            Set
                ' Stores the reference as given. One header instance can be shared by many
                ' requests, and updating its token then affects all of them at once.
                Me.headerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract root of every response message, mirroring APIRequest. On deserialization
    ''' XmlSerializer reads the xsi:type in the incoming XML and uses this XmlIncludeAttribute list
    ''' to create the matching subclass. A response type missing from the list cannot be
    ''' materialised through an APIResponse-typed slot. Several subclasses add their own
    ''' operation-level errorCode, separate from the one in this header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSilksResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSilksV2Resp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountFundsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(HeartbeatResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelBetsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CancelBetsByMarketResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdateBetsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceBetsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketInfoResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketPricesResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCompleteMarketPricesCompressedResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketTradedVolumeCompressedResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketPricesCompressedResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAllMarketsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetInPlayMarketsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPrivateMarketsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrentBetsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrentBetsLiteResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMUBetsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMUBetsLiteResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDetailedAvailableMktDepthResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketTradedVolumeResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetHistoryResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountStatementResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMarketProfitAndLossResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCouponResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetLiteResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBetMatchesLiteResp))>  _
    Public MustInherit Class APIResponse
        
        ''' <summary>
        ''' Response header backing field. After deserialization it is Nothing when the header
        ''' element is absent or nil, so reading header.errorCode without a Nothing check can throw
        ''' NullReferenceException.
        ''' </summary>
        Private headerField As APIResponseHeader
        
        ''' <summary>
        ''' IsNullable:=true lets a nil header element round-trip as Nothing rather than as an empty
        ''' APIResponseHeader.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property header() As APIResponseHeader
            Get
                ' Hands back the deserialized header object itself, so edits to it are visible to
                ' every holder of this response.
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header attached to each request; its only member is the session token string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class APIRequestHeader
        
        ''' <summary>
        ''' Session token text; it stays Nothing until a caller assigns one.
        ''' </summary>
        Private sessionTokenField As String
        
        ''' <summary>
        ''' With IsNullable:=true, Nothing is written as a nil element while an empty string is
        ''' written as an empty element, so the two differ on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property sessionToken() As String
            Get
                Return Me.sessionTokenField
            End Get
            Set
                ' No trimming or validation happens here; whatever string is assigned is
                ' serialized verbatim.
                Me.sessionTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Header read from each response; its errorCode is an API-wide status. It is a separate
    ''' property from the operation-specific errorCode that some response subclasses declare, so
    ''' testing one says nothing about the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class APIResponseHeader
        
        ''' <summary>
        ''' Defaults to APIErrorEnum.OK, the member whose underlying value is 0. XmlSerializer
        ''' leaves a member at its default when its element is absent, so a header with no errorCode
        ''' element reads as OK.
        ''' </summary>
        Private errorCodeField As APIErrorEnum
        
        ''' <summary>
        ''' This value-type property has no IsNullable, so it is always written. The enum is
        ''' serialized by member name, e.g. NO_SESSION, not by its number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As APIErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for a bet list filtered by status, market types and a placed-date range, capped by
    ''' recordCount and ordered by sortBetsBy. Every value-type member here is always serialized, so
    ''' an unset field goes out with its default rather than being omitted: betTypesIncluded U,
    ''' detailed False, both dates the earliest DateTime value, recordCount 0, sortBetsBy BET_ID.
    ''' Only marketTypesIncluded can be left truly unset, as a nil array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetHistoryReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Single BetStatusEnum value, not a set, so one request asks for one status. The default
        ''' is U, the first declared member.
        ''' </summary>
        Private betTypesIncludedField As BetStatusEnum
        
        ''' <summary>
        ''' Sent as the text true or false; the default is False.
        ''' </summary>
        Private detailedField As Boolean
        
        ''' <summary>
        ''' Array of nullable enum values. The whole array can be Nothing, and so can any single
        ''' entry.
        ''' </summary>
        Private marketTypesIncludedField As System.Nullable(Of MarketTypeEnum)()
        
        ''' <summary>
        ''' Lower bound of the placed-date filter. When left unset it holds the earliest DateTime
        ''' value and is still sent.
        ''' </summary>
        Private placedDateFromField As Date
        
        ''' <summary>
        ''' Upper bound of the placed-date filter; like placedDateFrom it is sent even when never
        ''' assigned.
        ''' </summary>
        Private placedDateToField As Date
        
        ''' <summary>
        ''' Record cap; Integer default 0, which is sent as 0 when not assigned.
        ''' </summary>
        Private recordCountField As Integer
        
        ''' <summary>
        ''' Defaults to BET_ID, not NONE, because BET_ID is the first member declared in
        ''' BetsOrderByEnum.
        ''' </summary>
        Private sortBetsByField As BetsOrderByEnum
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betTypesIncluded() As BetStatusEnum
            Get
                Return Me.betTypesIncludedField
            End Get
            Set
                Me.betTypesIncludedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property detailed() As Boolean
            Get
                Return Me.detailedField
            End Get
            Set
                Me.detailedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayAttribute with IsNullable:=true writes a Nothing array as a nil element.
        ''' XmlArrayItemAttribute with IsNullable:=true writes each Nothing entry as a nil item, so
        ''' positions are kept. For example {O, Nothing, R} sends three items with the middle one
        ''' nil, and it reads back as three entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=true)>  _
        Public Property marketTypesIncluded() As System.Nullable(Of MarketTypeEnum)()
            Get
                Return Me.marketTypesIncludedField
            End Get
            Set
                Me.marketTypesIncludedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The DateTimeKind of the assigned value decides what XmlSerializer writes: a local offset
        ''' for Local, a Z for Utc, and no zone for Unspecified. The same clock time can therefore
        ''' describe different instants depending on how the Date was created.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placedDateFrom() As Date
            Get
                Return Me.placedDateFromField
            End Get
            Set
                Me.placedDateFromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same serialization rules as placedDateFrom. Nothing here checks that placedDateTo is not
        ''' earlier than placedDateFrom.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placedDateTo() As Date
            Get
                Return Me.placedDateToField
            End Get
            Set
                Me.placedDateToField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check on the setter; negative values are stored and sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property recordCount() As Integer
            Get
                Return Me.recordCountField
            End Get
            Set
                Me.recordCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized by member name, so the chosen BetsOrderByEnum name must be one the receiver
        ''' accepts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sortBetsBy() As BetsOrderByEnum
            Get
                Return Me.sortBetsByField
            End Get
            Set
                Me.sortBetsByField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to GetBetHistoryReq: the matching bets in betHistoryItems plus a history-specific
    ''' errorCode, alongside the inherited header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetHistoryResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Deserializes to Nothing when the element is nil and to a zero-length array when it is
        ''' present but empty. Loops over it must handle both cases.
        ''' </summary>
        Private betHistoryItemsField As Bet()
        
        ''' <summary>
        ''' Defaults to GetBetHistoryErrorEnum.OK, so a missing errorCode element reads as OK.
        ''' </summary>
        Private errorCodeField As GetBetHistoryErrorEnum
        
        ''' <summary>
        ''' IsNullable:=true pairs with the nil handling described on the field. No item attribute
        ''' is given, so each entry uses the default element name for Bet.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property betHistoryItems() As Bet()
            Get
                Return Me.betHistoryItemsField
            End Get
            Set
                Me.betHistoryItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is a GetBetHistoryErrorEnum, while header.errorCode is an APIErrorEnum.
        ''' Both are deserialized independently, and the same member name can carry a different
        ''' numeric value in each enum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetBetHistoryErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for one bet identified by betId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Long, the same width as Bet.betId, PlaceBetsResult.betId and CancelBets.betId, so ids
        ''' move between these types without narrowing. When unassigned it is sent as 0.
        ''' </summary>
        Private betIdField As Long
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betId() As Long
            Get
                Return Me.betIdField
            End Get
            Set
                Me.betIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to GetBetReq: one Bet plus a GetBetErrorEnum status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Nothing when the bet element is nil or absent, so check it before reading fields even
        ''' when errorCode is OK.
        ''' </summary>
        Private betField As Bet
        
        ''' <summary>
        ''' Defaults to GetBetErrorEnum.OK when the element is missing.
        ''' </summary>
        Private errorCodeField As GetBetErrorEnum
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property bet() As Bet
            Get
                Return Me.betField
            End Get
            Set
                Me.betField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code that tests only for OK treats INVALID_LOCALE_DEFAULTING_TO_ENGLISH like any other
        ''' non-OK member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetBetErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same single betId member as GetBetReq but is a distinct type, so XmlSerializer
    ''' writes a different xsi:type. Its paired response, GetBetLiteResp, declares no members beyond
    ''' the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetLiteReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Long bet id; it is sent as 0 when never assigned.
        ''' </summary>
        Private betIdField As Long
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betId() As Long
            Get
                Return Me.betIdField
            End Get
            Set
                Me.betIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One bet as carried by GetBetResp and GetBetHistoryResp. The amounts and prices are Double,
    ''' so they hold binary floating-point approximations. For example 0.1 + 0.2 evaluates to
    ''' 0.30000000000000004, not 0.3, so compare sums of these fields with a tolerance rather than
    ''' with =.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class Bet
        
        ''' <summary>
        ''' Defaults to 0.0 when the element is absent, which cannot be told apart from a real zero.
        ''' </summary>
        Private avgPriceField As Double
        
        ''' <summary>
        ''' 64-bit id; feed it directly into GetBetReq.betId or CancelBets.betId.
        ''' </summary>
        Private betIdField As Long
        
        ''' <summary>
        ''' Defaults to U, the first BetStatusEnum member, when the element is missing.
        ''' </summary>
        Private betStatusField As BetStatusEnum
        
        ''' <summary>
        ''' Defaults to B, the first BetTypeEnum member.
        ''' </summary>
        Private betTypeField As BetTypeEnum
        
        ''' <summary>
        ''' Nothing when the element is nil or absent.
        ''' </summary>
        Private fullMarketNameField As String
        
        ''' <summary>
        ''' Double amount; defaults to 0.0.
        ''' </summary>
        Private matchedSizeField As Double
        
        ''' <summary>
        ''' Double, so it may hold negative values; no sign rule is enforced here.
        ''' </summary>
        Private profitAndLossField As Double
        
        ''' <summary>
        ''' Double amount; defaults to 0.0.
        ''' </summary>
        Private remainingSizeField As Double
        
        ''' <summary>
        ''' Nothing when the element is nil or absent.
        ''' </summary>
        Private selectionNameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property avgPrice() As Double
            Get
                Return Me.avgPriceField
            End Get
            Set
                Me.avgPriceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betId() As Long
            Get
                Return Me.betIdField
            End Get
            Set
                Me.betIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betStatus() As BetStatusEnum
            Get
                Return Me.betStatusField
            End Get
            Set
                Me.betStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betType() As BetTypeEnum
            Get
                Return Me.betTypeField
            End Get
            Set
                Me.betTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true distinguishes a nil name (Nothing) from an empty one ("") in the
        ''' incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property fullMarketName() As String
            Get
                Return Me.fullMarketNameField
            End Get
            Set
                Me.fullMarketNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property matchedSize() As Double
            Get
                Return Me.matchedSizeField
            End Get
            Set
                Me.matchedSizeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profitAndLoss() As Double
            Get
                Return Me.profitAndLossField
            End Get
            Set
                Me.profitAndLossField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property remainingSize() As Double
            Get
                Return Me.remainingSizeField
            End Get
            Set
                Me.remainingSizeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil versus empty-string distinction as fullMarketName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property selectionName() As String
            Get
                Return Me.selectionNameField
            End Get
            Set
                Me.selectionNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for one market's details by marketId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Integer, 32-bit, unlike the Long bet ids. The largest id it can hold is 2,147,483,647,
        ''' and a larger number in incoming XML fails to deserialize into this type.
        ''' </summary>
        Private marketIdField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketId() As Integer
            Get
                Return Me.marketIdField
            End Get
            Set
                Me.marketIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to GetMarketReq: a Market object plus a GetMarketErrorEnum status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Defaults to GetMarketErrorEnum.OK when the element is absent.
        ''' </summary>
        Private errorCodeField As GetMarketErrorEnum
        
        ''' <summary>
        ''' Nothing when the market element is nil, so guard before reading runners or status.
        ''' </summary>
        Private marketField As Market
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetMarketErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property market() As Market
            Get
                Return Me.marketField
            End Get
            Set
                Me.marketField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Market details: status, time and the runner list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class Market
        
        ''' <summary>
        ''' Defaults to ACTIVE, the first MarketStatusEnum member, so a Market whose status element
        ''' is missing reads as ACTIVE rather than unknown.
        ''' </summary>
        Private marketStatusField As MarketStatusEnum
        
        ''' <summary>
        ''' Follows DateTime deserialization: the Kind of the resulting value depends on whether the
        ''' text carries a zone.
        ''' </summary>
        Private marketTimeField As Date
        
        ''' <summary>
        ''' Nothing when nil and zero-length when empty, as with the other arrays in this namespace.
        ''' </summary>
        Private runnersField As Runner()
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketStatus() As MarketStatusEnum
            Get
                Return Me.marketStatusField
            End Get
            Set
                Me.marketStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketTime() As Date
            Get
                Return Me.marketTimeField
            End Get
            Set
                Me.marketTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property runners() As Runner()
            Get
                Return Me.runnersField
            End Get
            Set
                Me.runnersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One runner in a Market; it carries only an Integer selectionId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class Runner
        
        ''' <summary>
        ''' Same Integer type as RunnerPrices.selectionId and PlaceBets.selectionId, so the three
        ''' can be matched by value.
        ''' </summary>
        Private selectionIdField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property selectionId() As Integer
            Get
                Return Me.selectionIdField
            End Get
            Set
                Me.selectionIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for a market's prices by marketId; its shape matches GetMarketReq.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketPricesReq
        Inherits APIRequest
        
        ''' <summary>
        ''' 32-bit market id; when unassigned it is sent as 0.
        ''' </summary>
        Private marketIdField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketId() As Integer
            Get
                Return Me.marketIdField
            End Get
            Set
                Me.marketIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to GetMarketPricesReq: a structured MarketPrices object plus a status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketPricesResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Uses GetMarketPricesErrorEnum, the same enum as the compressed variant, so status
        ''' handling can be shared between the two.
        ''' </summary>
        Private errorCodeField As GetMarketPricesErrorEnum
        
        ''' <summary>
        ''' Nothing when nil. Unlike the compressed response, this one holds parsed objects.
        ''' </summary>
        Private marketPricesField As MarketPrices
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetMarketPricesErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property marketPrices() As MarketPrices
            Get
                Return Me.marketPricesField
            End Get
            Set
                Me.marketPricesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Prices for one market: its marketId and a RunnerPrices entry per runner.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class MarketPrices
        
        ''' <summary>
        ''' The response carries its own marketId, so results from several calls can be told apart.
        ''' </summary>
        Private marketIdField As Integer
        
        ''' <summary>
        ''' Nothing when nil and zero-length when empty.
        ''' </summary>
        Private runnerPricesField As RunnerPrices()
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketId() As Integer
            Get
                Return Me.marketIdField
            End Get
            Set
                Me.marketIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property runnerPrices() As RunnerPrices()
            Get
                Return Me.runnerPricesField
            End Get
            Set
                Me.runnerPricesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Best back and lay prices for one runner, keyed by selectionId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class RunnerPrices
        
        ''' <summary>
        ''' Array of Price; the order of entries is whatever the XML lists, since nothing here sorts
        ''' them.
        ''' </summary>
        Private bestPricesToBackField As Price()
        
        ''' <summary>
        ''' Array of Price read the same way as bestPricesToBack; it can independently be Nothing or
        ''' empty.
        ''' </summary>
        Private bestPricesToLayField As Price()
        
        ''' <summary>
        ''' Integer id that can be matched to Runner.selectionId from a GetMarketResp.
        ''' </summary>
        Private selectionIdField As Integer
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property bestPricesToBack() As Price()
            Get
                Return Me.bestPricesToBackField
            End Get
            Set
                Me.bestPricesToBackField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property bestPricesToLay() As Price()
            Get
                Return Me.bestPricesToLayField
            End Get
            Set
                Me.bestPricesToLayField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property selectionId() As Integer
            Get
                Return Me.selectionIdField
            End Get
            Set
                Me.selectionIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single price level, holding one Double and nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class Price
        
        ''' <summary>
        ''' Double, so equality checks between prices face the same rounding caveat described for
        ''' Bet.
        ''' </summary>
        Private priceField As Double
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property price() As Double
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single marketId member as GetMarketPricesReq, but a distinct type with its own xsi:type
    ''' and response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketPricesCompressedReq
        Inherits APIRequest
        
        ''' <summary>
        ''' 32-bit market id; when unassigned it is sent as 0.
        ''' </summary>
        Private marketIdField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketId() As Integer
            Get
                Return Me.marketIdField
            End Get
            Set
                Me.marketIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Compressed counterpart of GetMarketPricesResp. It shares the status enum, but marketPrices
    ''' here is a String rather than a MarketPrices object, so any parsing falls to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketPricesCompressedResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Defaults to OK when the element is missing, like the uncompressed response.
        ''' </summary>
        Private errorCodeField As GetMarketPricesErrorEnum
        
        ''' <summary>
        ''' Same property name as GetMarketPricesResp.marketPrices but typed String. Code cannot
        ''' treat the two responses through one property type.
        ''' </summary>
        Private marketPricesField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetMarketPricesErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true means a nil element gives Nothing, while an empty element gives "".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property marketPrices() As String
            Get
                Return Me.marketPricesField
            End Get
            Set
                Me.marketPricesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request carrying one or more bet instructions in a single call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class PlaceBetsReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Nothing is written as a nil array. Nothing here limits how many entries are sent.
        ''' </summary>
        Private betsField As PlaceBets()
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property bets() As PlaceBets()
            Get
                Return Me.betsField
            End Get
            Set
                Me.betsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One bet instruction. Every member is a value type and always serialized, so unset fields go
    ''' out as defaults: betCategoryType NONE, betPersistenceType NONE, betType B, and 0 for
    ''' bspLiability, marketId, price, selectionId and size. Forgetting to set betType therefore
    ''' sends B rather than failing locally.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class PlaceBets
        
        ''' <summary>
        ''' Defaults to NONE, the first BetCategoryTypeEnum member.
        ''' </summary>
        Private betCategoryTypeField As BetCategoryTypeEnum
        
        ''' <summary>
        ''' Defaults to NONE, the first BetPersistenceTypeEnum member.
        ''' </summary>
        Private betPersistenceTypeField As BetPersistenceTypeEnum
        
        ''' <summary>
        ''' Defaults to B. Assign it explicitly when L is wanted.
        ''' </summary>
        Private betTypeField As BetTypeEnum
        
        ''' <summary>
        ''' Double; it is sent as 0 when never assigned.
        ''' </summary>
        Private bspLiabilityField As Double
        
        ''' <summary>
        ''' 32-bit id of the same type as GetMarketReq.marketId.
        ''' </summary>
        Private marketIdField As Integer
        
        ''' <summary>
        ''' Double price, sent as written; no rounding to any price ladder happens here.
        ''' </summary>
        Private priceField As Double
        
        ''' <summary>
        ''' Integer id; use the value from Runner.selectionId or RunnerPrices.selectionId.
        ''' </summary>
        Private selectionIdField As Integer
        
        ''' <summary>
        ''' Double stake; no lower bound is checked here.
        ''' </summary>
        Private sizeField As Double
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betCategoryType() As BetCategoryTypeEnum
            Get
                Return Me.betCategoryTypeField
            End Get
            Set
                Me.betCategoryTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betPersistenceType() As BetPersistenceTypeEnum
            Get
                Return Me.betPersistenceTypeField
            End Get
            Set
                Me.betPersistenceTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betType() As BetTypeEnum
            Get
                Return Me.betTypeField
            End Get
            Set
                Me.betTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bspLiability() As Double
            Get
                Return Me.bspLiabilityField
            End Get
            Set
                Me.bspLiabilityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketId() As Integer
            Get
                Return Me.marketIdField
            End Get
            Set
                Me.marketIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property price() As Double
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property selectionId() As Integer
            Get
                Return Me.selectionIdField
            End Get
            Set
                Me.selectionIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element is named size, from the property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property size() As Double
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response to PlaceBetsReq: a per-bet result array plus an overall PlaceBetsErrorEnum status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class PlaceBetsResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Nothing when nil and zero-length when empty. Each entry is a PlaceBetsResult.
        ''' </summary>
        Private betResultsField As PlaceBetsResult()
        
        ''' <summary>
        ''' Overall status, separate from each entry's resultCode. PlaceBetsErrorEnum and
        ''' PlaceBetsResultEnum share some member names but are different types with different
        ''' numbers.
        ''' </summary>
        Private errorCodeField As PlaceBetsErrorEnum
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property betResults() As PlaceBetsResult()
            Get
                Return Me.betResultsField
            End Get
            Set
                Me.betResultsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As PlaceBetsErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome for one placed bet: the new betId and a resultCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class PlaceBetsResult
        
        ''' <summary>
        ''' Long id that can be passed to GetBetReq or CancelBets.
        ''' </summary>
        Private betIdField As Long
        
        ''' <summary>
        ''' Defaults to PlaceBetsResultEnum.OK when the element is absent.
        ''' </summary>
        Private resultCodeField As PlaceBetsResultEnum
        
        ''' <summary>
        ''' The result holds no market or selection, so matching a result to the instruction that
        ''' produced it cannot rely on this type alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betId() As Long
            Get
                Return Me.betIdField
            End Get
            Set
                Me.betIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resultCode() As PlaceBetsResultEnum
            Get
                Return Me.resultCodeField
            End Get
            Set
                Me.resultCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request carrying the bets to cancel, each identified by id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class CancelBetsReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Nothing is written as nil; an empty array is written as an empty element.
        ''' </summary>
        Private betsField As CancelBets()
        
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property bets() As CancelBets()
            Get
                Return Me.betsField
            End Get
            Set
                Me.betsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One cancellation target: a single Long betId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class CancelBets
        
        ''' <summary>
        ''' When unassigned it is sent as 0.
        ''' </summary>
        Private betIdField As Long
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betId() As Long
            Get
                Return Me.betIdField
            End Get
            Set
                Me.betIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members to APIRequest, so its XML carries only the header, that is, the session
    ''' token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetSilksReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Adds no members to APIResponse, so only header.errorCode can be read. Extra elements in the
    ''' received XML have no member to land in, and XmlSerializer skips them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetSilksResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request, the same as GetSilksReq but with its own xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetSilksV2Req
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response; read header.errorCode for its status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetSilksV2Resp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Carries only the header; nothing else is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetAccountFundsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Exposes only the inherited header, so any account figures in the XML are skipped on
    ''' deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetAccountFundsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request; its whole content is the session token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class HeartbeatReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response; header.errorCode is its only readable status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class HeartbeatResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Pairs with CancelBetsReq but declares no members, so no per-bet outcomes can be read through
    ''' this type, only the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class CancelBetsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request. Unlike CancelBetsReq it has no bets array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class CancelBetsByMarketReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class CancelBetsByMarketResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond the header, so it sends only the session token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class UpdateBetsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class UpdateBetsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request. Unlike GetMarketReq it declares no marketId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketInfoReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Only the header is deserialized; any other content is skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketInfoResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request, with no marketId member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCompleteMarketPricesCompressedReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response; compare GetMarketPricesCompressedResp, which does add members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCompleteMarketPricesCompressedResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Carries only the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketTradedVolumeCompressedReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketTradedVolumeCompressedResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Declares nothing beyond the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetAllMarketsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response; other elements in the XML are skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetAllMarketsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetInPlayMarketsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetInPlayMarketsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetPrivateMarketsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetPrivateMarketsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCurrentBetsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCurrentBetsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request; a separate type from GetCurrentBetsReq.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCurrentBetsLiteReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCurrentBetsLiteResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMUBetsReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMUBetsResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request; distinct from GetMUBetsReq only by type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMUBetsLiteReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMUBetsLiteResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request. Its completion delegate and arguments below are spelled with Detail,
    ''' not Detailed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetDetailedAvailableMktDepthReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response, exposed through getDetailAvailableMktDepthCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetDetailedAvailableMktDepthResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketTradedVolumeReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketTradedVolumeResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetAccountStatementReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetAccountStatementResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketProfitAndLossReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetMarketProfitAndLossResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCouponReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetCouponResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Pairs with GetBetLiteReq but adds no members, so the bet is not readable through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetLiteResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' Header-only request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetMatchesLiteReq
        Inherits APIRequest
    End Class
    
    ''' <summary>
    ''' Header-only response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Class GetBetMatchesLiteResp
        Inherits APIResponse
    End Class
    
    ''' <summary>
    ''' API-wide status carried in APIResponseHeader. XmlSerializer writes and reads each member by
    ''' its declared name. Renaming a member changes the text on the wire, and an incoming name not
    ''' declared here makes deserialization throw InvalidOperationException. Underlying values
    ''' follow declaration order from 0, so inserting a member shifts the numbers of everything
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum APIErrorEnum
        
        ''' <summary>
        ''' Value 0 and therefore the default: an unset or missing errorCode reads as OK.
        ''' </summary>
        OK
        
        ''' <summary>
        ''' Value 1.
        ''' </summary>
        INTERNAL_ERROR
        
        ''' <summary>
        ''' Value 2.
        ''' </summary>
        EXCEEDED_THROTTLE
        
        USER_NOT_SUBSCRIBED_TO_PRODUCT
        
        SUBSCRIPTION_INACTIVE_OR_SUSPENDED
        
        VENDOR_SOFTWARE_INACTIVE
        
        VENDOR_SOFTWARE_INVALID
        
        SERVICE_NOT_AVAILABLE_IN_PRODUCT
        
        ''' <summary>
        ''' Value 8. The number matters only if the value is stored or cast as an Integer; on the
        ''' wire the name NO_SESSION is used.
        ''' </summary>
        NO_SESSION
        
        TOO_MANY_REQUESTS
        
        PRODUCT_REQUIRES_FUNDED_ACCOUNT
        
        ''' <summary>
        ''' Value 11, the last member.
        ''' </summary>
        SERVICE_NOT_AVAILABLE_FOR_LOGIN_STATUS
    End Enum
    
    ''' <summary>
    ''' Bet status codes used by GetBetHistoryReq.betTypesIncluded and Bet.betStatus. The member
    ''' names are the exact wire text. L here is unrelated to the L members of BetTypeEnum,
    ''' BetCategoryTypeEnum and MarketTypeEnum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum BetStatusEnum
        
        ''' <summary>
        ''' Value 0, so it is the default for any unset BetStatusEnum field.
        ''' </summary>
        U
        
        M
        
        S
        
        C
        
        V
        
        L
        
        ''' <summary>
        ''' The only two-letter member; value 6.
        ''' </summary>
        MU
    End Enum
    
    ''' <summary>
    ''' Two members, B with value 0 and L with value 1; any unset BetTypeEnum is B.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum BetTypeEnum
        
        B
        
        L
    End Enum
    
    ''' <summary>
    ''' Sort options for GetBetHistoryReq.sortBetsBy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum BetsOrderByEnum
        
        ''' <summary>
        ''' First member, value 0, and so the default, even though NONE exists.
        ''' </summary>
        BET_ID
        
        CANCELLED_DATE
        
        MARKET_NAME
        
        MATCHED_DATE
        
        ''' <summary>
        ''' Value 4. It must be assigned explicitly, because the default is BET_ID.
        ''' </summary>
        NONE
        
        PLACED_DATE
    End Enum
    
    ''' <summary>
    ''' Category for PlaceBets.betCategoryType; NONE is value 0 and the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum BetCategoryTypeEnum
        
        NONE
        
        E
        
        M
        
        L
    End Enum
    
    ''' <summary>
    ''' Persistence for PlaceBets.betPersistenceType; NONE is value 0 and the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum BetPersistenceTypeEnum
        
        NONE
        
        IP
        
        SP
    End Enum
    
    ''' <summary>
    ''' Market type codes used in GetBetHistoryReq.marketTypesIncluded, wrapped as Nullable so
    ''' entries can be nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum MarketTypeEnum
        
        O
        
        L
        
        R
        
        A
        
        ''' <summary>
        ''' Value 4, the last member; an entry left as Nothing is sent as nil, not as this member.
        ''' </summary>
        NOT_APPLICABLE
    End Enum
    
    ''' <summary>
    ''' Market state for Market.marketStatus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum MarketStatusEnum
        
        ''' <summary>
        ''' Value 0, so a missing status element deserializes as ACTIVE.
        ''' </summary>
        ACTIVE
        
        INACTIVE
        
        CLOSED
        
        SUSPENDED
    End Enum
    
    ''' <summary>
    ''' Status for GetBetResp.errorCode, separate from the header's APIErrorEnum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum GetBetErrorEnum
        
        OK
        
        MARKET_TYPE_NOT_SUPPORTED
        
        BET_ID_INVALID
        
        NO_RESULTS
        
        API_ERROR
        
        ''' <summary>
        ''' Also declared in GetBetHistoryErrorEnum and GetMarketErrorEnum, each with its own
        ''' numeric value, but not in GetMarketPricesErrorEnum.
        ''' </summary>
        INVALID_LOCALE_DEFAULTING_TO_ENGLISH
    End Enum
    
    ''' <summary>
    ''' Status for GetBetHistoryResp.errorCode; OK is value 0 and the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum GetBetHistoryErrorEnum
        
        OK
        
        API_ERROR
        
        INVALID_BET_STATUS
        
        INVALID_EVENT_TYPE_ID
        
        INVALID_MARKET_TYPE
        
        INVALID_PLACED_DATE
        
        INVALID_RECORD_COUNT
        
        INVALID_START_RECORD
        
        ''' <summary>
        ''' Value 8.
        ''' </summary>
        NO_RESULTS
        
        INVALID_LOCALE_DEFAULTING_TO_ENGLISH
    End Enum
    
    ''' <summary>
    ''' Status for GetMarketResp.errorCode; OK is the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum GetMarketErrorEnum
        
        OK
        
        INVALID_MARKET
        
        MARKET_TYPE_NOT_SUPPORTED
        
        API_ERROR
        
        INVALID_LOCALE_DEFAULTING_TO_ENGLISH
    End Enum
    
    ''' <summary>
    ''' Status shared by GetMarketPricesResp and GetMarketPricesCompressedResp; OK is the default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum GetMarketPricesErrorEnum
        
        OK
        
        INVALID_CURRENCY
        
        INVALID_MARKET
        
        MARKET_TYPE_NOT_SUPPORTED
        
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' Overall status of a PlaceBetsResp. Some names repeat in PlaceBetsResultEnum with different
    ''' numbers: EVENT_CLOSED is 4 here but 5 there. Convert between the two by name, not by casting
    ''' the Integer value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum PlaceBetsErrorEnum
        
        OK
        
        ACCOUNT_CLOSED
        
        ACCOUNT_SUSPENDED
        
        DIFFERING_MARKETS
        
        ''' <summary>
        ''' Value 4 here, as counted from OK at 0.
        ''' </summary>
        EVENT_CLOSED
        
        EVENT_INACTIVE
        
        EVENT_SUSPENDED
        
        INTERNAL_ERROR
        
        INVALID_MARKET
        
        INVALID_NUMBER_OF_BETS
        
        MARKET_TYPE_NOT_SUPPORTED
        
        API_ERROR
    End Enum
    
    ''' <summary>
    ''' Per-bet outcome in PlaceBetsResult.resultCode; OK is value 0 and the default when the
    ''' element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/exchange/v5/")>  _
    Public Enum PlaceBetsResultEnum
        
        OK
        
        ACCOUNT_CLOSED
        
        ACCOUNT_SUSPENDED
        
        BELOW_MINIMUM_STAKE
        
        CANNOT_ACCEPT_BET
        
        ''' <summary>
        ''' Value 5 here. BELOW_MINIMUM_STAKE and CANNOT_ACCEPT_BET come before it, which is what
        ''' shifts it relative to PlaceBetsErrorEnum.
        ''' </summary>
        EVENT_CLOSED
        
        EVENT_INACTIVE
        
        EVENT_SUSPENDED
        
        INSUFFICIENT_FUNDS
        
        INVALID_MARKET
        
        INVALID_PRICE
        
        INVALID_SELECTION
        
        INVALID_SIZE
        
        ''' <summary>
        ''' Value 13, the last member.
        ''' </summary>
        UNKNOWN_ERROR
    End Enum
    
    ''' <summary>
    ''' Signature for the completion event of the asynchronous getSilks call. A handler receives the
    ''' raising object as sender and arguments whose Result is typed GetSilksResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getSilksCompletedEventHandler(ByVal sender As Object, ByVal e As getSilksCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of one asynchronous getSilks call. It inherits Error, Cancelled and UserState from
    ''' AsyncCompletedEventArgs and adds a typed Result over a raw result array. Every
    ''' completed-event args class below follows this same pattern with its own response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSilksCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results handed in at construction; only element 0 is ever read, as the response
        ''' object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. The exception,
        ''' cancelled flag and user state go to the base class, and the results array is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error and cancelled flag that RaiseExceptionIfNecessary
            ' later checks, so they must be passed here for Result to behave correctly.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference as given, not a copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed view of results(0); it has no setter, so the value is fixed at construction.
        ''' </summary>
        Public ReadOnly Property Result() As GetSilksResp
            Get
                ' If Error is set this throws a TargetInvocationException wrapping it; otherwise,
                ' if Cancelled is True, it throws InvalidOperationException. A handler should test
                ' Error and Cancelled before touching Result.
                Me.RaiseExceptionIfNecessary
                ' CType from Object leaves Nothing as Nothing and throws InvalidCastException for
                ' an object of another type. A Nothing or empty results array throws before the
                ' cast.
                Return CType(Me.results(0),GetSilksResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getSilksV2, carrying getSilksV2CompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getSilksV2CompletedEventHandler(ByVal sender As Object, ByVal e As getSilksV2CompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetSilksV2Resp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSilksV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetSilksV2Resp
            Get
                ' Throws on a recorded error or cancellation before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetSilksV2Resp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getAccountFunds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getAccountFundsCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountFundsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetAccountFundsResp. That type declares only a
    ''' header, so only header.errorCode is available from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAccountFundsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetAccountFundsResp
            Get
                ' Error and Cancelled are checked here; read them first to avoid the exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetAccountFundsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for heartbeat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub heartbeatCompletedEventHandler(ByVal sender As Object, ByVal e As heartbeatCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a HeartbeatResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class heartbeatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As HeartbeatResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same response object held in the results array, so repeated reads of
                ' Result yield the same instance.
                Return CType(Me.results(0),HeartbeatResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for cancelBets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub cancelBetsCompletedEventHandler(ByVal sender As Object, ByVal e As cancelBetsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a CancelBetsResp, which exposes only the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cancelBetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelBetsResp
            Get
                ' Throws instead of returning when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CancelBetsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for cancelBetsByMarket.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub cancelBetsByMarketCompletedEventHandler(ByVal sender As Object, ByVal e As cancelBetsByMarketCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a CancelBetsByMarketResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cancelBetsByMarketCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelBetsByMarketResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in results(0) gives Nothing here without an exception.
                Return CType(Me.results(0),CancelBetsByMarketResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for updateBets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub updateBetsCompletedEventHandler(ByVal sender As Object, ByVal e As updateBetsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is an UpdateBetsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateBetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdateBetsResp
            Get
                ' A TargetInvocationException raised here wraps the original exception; inspect
                ' InnerException or Error for the cause.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateBetsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for placeBets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub placeBetsCompletedEventHandler(ByVal sender As Object, ByVal e As placeBetsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a PlaceBetsResp. Check both the overall errorCode and
    ''' each betResults entry's resultCode after reading it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class placeBetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PlaceBetsResp
            Get
                ' Must succeed before betResults can be reached; a failed call surfaces here as an
                ' exception, not as a non-OK errorCode.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),PlaceBetsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarket.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMarketResp; its market may still be Nothing when
    ''' the call itself succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketResp
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarketInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketInfoCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMarketInfoResp, a header-only type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketInfoResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketInfoResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarketPrices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketPricesCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketPricesCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is the structured GetMarketPricesResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketPricesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketPricesResp
            Get
                ' Throws on error or cancellation, before the cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketPricesResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getCompleteMarketPricesCompressed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getCompleteMarketPricesCompressedCompletedEventHandler(ByVal sender As Object, ByVal e As getCompleteMarketPricesCompressedCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetCompleteMarketPricesCompressedResp, which
    ''' declares no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompleteMarketPricesCompressedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCompleteMarketPricesCompressedResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetCompleteMarketPricesCompressedResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarketTradedVolumeCompressed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketTradedVolumeCompressedCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketTradedVolumeCompressedCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMarketTradedVolumeCompressedResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketTradedVolumeCompressedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketTradedVolumeCompressedResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketTradedVolumeCompressedResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarketPricesCompressed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketPricesCompressedCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketPricesCompressedCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMarketPricesCompressedResp, with prices held as a
    ''' String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketPricesCompressedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketPricesCompressedResp
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast targets the compressed response type; a GetMarketPricesResp in
                ' results(0) would throw InvalidCastException, because the two types are unrelated
                ' apart from their shared base.
                Return CType(Me.results(0),GetMarketPricesCompressedResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getAllMarkets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getAllMarketsCompletedEventHandler(ByVal sender As Object, ByVal e As getAllMarketsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetAllMarketsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAllMarketsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetAllMarketsResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetAllMarketsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getInPlayMarkets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getInPlayMarketsCompletedEventHandler(ByVal sender As Object, ByVal e As getInPlayMarketsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetInPlayMarketsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getInPlayMarketsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetInPlayMarketsResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetInPlayMarketsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getPrivateMarkets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getPrivateMarketsCompletedEventHandler(ByVal sender As Object, ByVal e As getPrivateMarketsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetPrivateMarketsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPrivateMarketsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetPrivateMarketsResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetPrivateMarketsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getCurrentBets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getCurrentBetsCompletedEventHandler(ByVal sender As Object, ByVal e As getCurrentBetsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetCurrentBetsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCurrentBetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCurrentBetsResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetCurrentBetsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getCurrentBetsLite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getCurrentBetsLiteCompletedEventHandler(ByVal sender As Object, ByVal e As getCurrentBetsLiteCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetCurrentBetsLiteResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCurrentBetsLiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCurrentBetsLiteResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetCurrentBetsLiteResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMUBets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMUBetsCompletedEventHandler(ByVal sender As Object, ByVal e As getMUBetsCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMUBetsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMUBetsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMUBetsResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMUBetsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMUBetsLite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMUBetsLiteCompletedEventHandler(ByVal sender As Object, ByVal e As getMUBetsLiteCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMUBetsLiteResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMUBetsLiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMUBetsLiteResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMUBetsLiteResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for the market depth call. The name uses Detail while the
    ''' response type uses Detailed, so a search for either spelling alone misses the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getDetailAvailableMktDepthCompletedEventHandler(ByVal sender As Object, ByVal e As getDetailAvailableMktDepthCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetDetailedAvailableMktDepthResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDetailAvailableMktDepthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetDetailedAvailableMktDepthResp
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast target keeps the Detailed spelling of the response class.
                Return CType(Me.results(0),GetDetailedAvailableMktDepthResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarketTradedVolume.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketTradedVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketTradedVolumeCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMarketTradedVolumeResp, distinct from the
    ''' compressed variant above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketTradedVolumeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketTradedVolumeResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketTradedVolumeResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getBetHistory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getBetHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As getBetHistoryCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetBetHistoryResp. After reading it, check the
    ''' header, the history errorCode and whether betHistoryItems is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBetHistoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetBetHistoryResp
            Get
                ' Throws on error or cancellation, so a failed call never reaches the
                ' betHistoryItems checks.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBetHistoryResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getAccountStatement.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getAccountStatementCompletedEventHandler(ByVal sender As Object, ByVal e As getAccountStatementCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetAccountStatementResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAccountStatementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetAccountStatementResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetAccountStatementResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getMarketProfitAndLoss.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getMarketProfitAndLossCompletedEventHandler(ByVal sender As Object, ByVal e As getMarketProfitAndLossCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetMarketProfitAndLossResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getMarketProfitAndLossCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetMarketProfitAndLossResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetMarketProfitAndLossResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getBet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getBetCompletedEventHandler(ByVal sender As Object, ByVal e As getBetCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetBetResp; its bet can be Nothing even on success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetBetResp
            Get
                ' Throws on a recorded error or cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBetResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getCoupon.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getCouponCompletedEventHandler(ByVal sender As Object, ByVal e As getCouponCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetCouponResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCouponCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetCouponResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetCouponResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getBetLite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getBetLiteCompletedEventHandler(ByVal sender As Object, ByVal e As getBetLiteCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetBetLiteResp, which exposes only the header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBetLiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetBetLiteResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBetLiteResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion handler signature for getBetMatchesLite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub getBetMatchesLiteCompletedEventHandler(ByVal sender As Object, ByVal e As getBetMatchesLiteCompletedEventArgs)
    
    ''' <summary>
    ''' Async outcome wrapper whose Result is a GetBetMatchesLiteResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getBetMatchesLiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetBetMatchesLiteResp
            Get
                ' Same guard as the other Result getters: error first, then cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the header-only GetBetMatchesLiteResp held at index 0.
                Return CType(Me.results(0),GetBetMatchesLiteResp)
            End Get
        End Property
    End Class
End Namespace

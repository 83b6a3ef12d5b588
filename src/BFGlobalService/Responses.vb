' Holds the response shapes for a set of web-service calls and the event-argument classes that
' deliver those responses when a call finishes asynchronously. Each response class inherits
' APIResponse and simply stores fields behind pass-through properties. XmlSerializer attributes on
' those properties fix the element names, leave child elements unqualified, and decide whether
' Nothing is written as xsi:nil or omitted. Each completed-event-args class keeps the raw results
' array given to its Friend constructor. Reading its Result property first rethrows any recorded
' error or cancellation, then casts slot 0 to that class's response type. Data therefore moves
' from the XML reply through XmlSerializer into a response object, then into results(0), and out
' through Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BFGlobalService
    
    ''' <summary>
    ''' Response for the login call. The XmlType namespace applies to the type, while every member
    ''' is marked Unqualified, so child elements carry no namespace prefix. Serializable permits
    ''' runtime serialization of the private fields. DebuggerStepThrough makes the debugger step
    ''' over these accessors instead of stopping inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class LoginResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Stays Nothing until a setter or the deserializer assigns it.
        ''' </summary>
        Private currencyField As String
        
        ''' <summary>
        ''' If the errorCode element is absent on read, this field keeps the enum's zero value,
        ''' which may not be a named member.
        ''' </summary>
        Private errorCodeField As LoginErrorEnum
        
        ''' <summary>
        ''' Free-text companion to errorCode. Nothing when the reply carries no value.
        ''' </summary>
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Date is a value type, so this can never be Nothing. When unset it holds Date.MinValue,
        ''' and an absent element cannot be told apart from that default.
        ''' </summary>
        Private validUntilField As Date
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write Nothing as an empty element marked
        ''' xsi:nil="true" rather than dropping it. Reading such an element back gives Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property currency() As String
            Get
                ' Returns the stored reference unchanged. No trimming or defaulting happens here.
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enum members are written and read by member name. Reading text that matches no member
        ''' makes deserialization throw InvalidOperationException, so the whole response fails to
        ''' load.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As LoginErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as currency: Nothing round-trips as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime. Whether an offset or Z suffix appears
        ''' depends on the value's Kind, so changing how the Date is built can change the text sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property validUntil() As Date
            Get
                Return Me.validUntilField
            End Get
            Set
                ' The setter accepts any Date with no range check, including Date.MinValue.
                Me.validUntilField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous login to its completion handler. Handlers should
    ''' inspect Error and Cancelled before touching Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class loginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw values produced by the call. Only slot 0 is ever read, and it is expected
        ''' to hold a LoginResp.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can build one. The exception, cancelled flag
        ''' and userState go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference itself, so later writes to that array by its creator show
            ' through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the error check and the cast, so no value is cached between reads.
        ''' </summary>
        Public ReadOnly Property Result() As LoginResp
            Get
                ' AsyncCompletedEventArgs throws TargetInvocationException wrapping Error when an
                ' error was recorded, otherwise InvalidOperationException when Cancelled is True.
                ' So Result never returns for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing slot yields Nothing. A slot of another type throws
                ' InvalidCastException. An empty array throws IndexOutOfRangeException, and a
                ' Nothing array throws NullReferenceException.
                Return CType(Me.results(0),LoginResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for message retrieval. It has an error pair, a count, several single optional
    ''' message objects, and one repeated list of card billing checks. Any of the optional message
    ''' elements may be absent in a given reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveLIMBMessageResp
        Inherits APIResponse
        
        Private errorCodeField As RetrieveLIMBMessageErrorEnum
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Integer default is 0, so a missing totalMessagesCount element and an explicit zero look
        ''' identical to callers.
        ''' </summary>
        Private totalMessagesCountField As Integer
        
        ''' <summary>
        ''' The optional message slots below carry no IsNullable. If one holds Nothing,
        ''' XmlSerializer writes no element for it, and an absent element on read leaves the field
        ''' at its default.
        ''' </summary>
        Private retrievePersonalMessageField As RetrievePersonalLIMBMessage
        
        Private retrieveTCPrivacyPolicyChangeMessageField As RetrieveTCPrivacyPolicyChangeLIMBMessage
        
        Private retrievePasswordChangeMessageField As RetrievePasswordChangeLIMBMessage
        
        Private retrieveBirthDateCheckMessageField As RetrieveBirthDateCheckLIMBMessage
        
        Private retrieveAddressCheckMessageField As RetrieveAddressCheckLIMBMessage
        
        Private retrieveContactDetailsCheckMessageField As RetrieveContactDetailsCheckLIMBMessage
        
        Private retrieveChatNameChangeMessageField As RetrieveChatNameChangeLIMBMessage
        
        ''' <summary>
        ''' The only repeated message kind here, so it is an array rather than a single value.
        ''' </summary>
        Private retrieveCardBillingAddressCheckItemsField() As RetrieveCardBillingAddressCheckLIMBMessage
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As RetrieveLIMBMessageErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                ' Stores the enum as given. No check ties errorCode to minorErrorCode.
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a plain xs:int element. It is always present in output because Integer cannot
        ''' be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property totalMessagesCount() As Integer
            Get
                Return Me.totalMessagesCountField
            End Get
            Set
                Me.totalMessagesCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name matches the property name, with no namespace prefix because of Unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrievePersonalMessage() As RetrievePersonalLIMBMessage
            Get
                Return Me.retrievePersonalMessageField
            End Get
            Set
                Me.retrievePersonalMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same omission rule as retrievePersonalMessage: a Nothing value produces no element at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrieveTCPrivacyPolicyChangeMessage() As RetrieveTCPrivacyPolicyChangeLIMBMessage
            Get
                Return Me.retrieveTCPrivacyPolicyChangeMessageField
            End Get
            Set
                Me.retrieveTCPrivacyPolicyChangeMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrievePasswordChangeMessage() As RetrievePasswordChangeLIMBMessage
            Get
                Return Me.retrievePasswordChangeMessageField
            End Get
            Set
                Me.retrievePasswordChangeMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each message kind gets its own slot, so a reply can fill several of them at once.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrieveBirthDateCheckMessage() As RetrieveBirthDateCheckLIMBMessage
            Get
                Return Me.retrieveBirthDateCheckMessageField
            End Get
            Set
                Me.retrieveBirthDateCheckMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrieveAddressCheckMessage() As RetrieveAddressCheckLIMBMessage
            Get
                Return Me.retrieveAddressCheckMessageField
            End Get
            Set
                Me.retrieveAddressCheckMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrieveContactDetailsCheckMessage() As RetrieveContactDetailsCheckLIMBMessage
            Get
                Return Me.retrieveContactDetailsCheckMessageField
            End Get
            Set
                Me.retrieveContactDetailsCheckMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the single-message slots. Its position among the declarations places its element
        ''' just before the card billing list when XmlSerializer follows declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrieveChatNameChangeMessage() As RetrieveChatNameChangeLIMBMessage
            Get
                Return Me.retrieveChatNameChangeMessageField
            End Get
            Set
                Me.retrieveChatNameChangeMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray wraps the items in an outer retrieveCardBillingAddressCheckItems element.
        ''' XmlArrayItem renames each inner element. For two items the output is a wrapper holding
        ''' two retrieveCardBillingAddressCheckLIMBMessage elements. IsNullable:=true writes a
        ''' Nothing array as an xsi:nil wrapper. An empty wrapper reads back as a zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("retrieveCardBillingAddressCheckLIMBMessage")>  _
        Public Property retrieveCardBillingAddressCheckItems() As RetrieveCardBillingAddressCheckLIMBMessage()
            Get
                ' Hands out the stored array instance, so editing its elements changes this
                ' response object as well.
                Return Me.retrieveCardBillingAddressCheckItemsField
            End Get
            Set
                Me.retrieveCardBillingAddressCheckItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for message retrieval. Same shape as loginCompletedEventArgs, but
    ''' Result yields a RetrieveLIMBMessageResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveLIMBMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference without copying, as in the login variant.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RetrieveLIMBMessageResp
            Get
                ' Throws for a recorded error or a cancellation before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a RetrieveLIMBMessageResp or Nothing; anything else throws
                ' InvalidCastException.
                Return CType(Me.results(0),RetrieveLIMBMessageResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for message submission. Alongside the error pair it returns a list of validation
    ''' problems, one entry per rejected item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitLIMBMessageResp
        Inherits APIResponse
        
        Private errorCodeField As SubmitLIMBMessageErrorEnum
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Each entry is a Nullable enum, so an individual entry may hold no value and callers must
        ''' test HasValue before reading Value.
        ''' </summary>
        Private validationErrorsField() As System.Nullable(Of LIMBValidationErrorsEnum)
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As SubmitLIMBMessageErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem with no arguments keeps the default item naming that XmlSerializer derives
        ''' from the item type. IsNullable:=true on the array writes a Nothing array as an xsi:nil
        ''' wrapper rather than omitting it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute()>  _
        Public Property validationErrors() As System.Nullable(Of LIMBValidationErrorsEnum)()
            Get
                ' Returns the live array. A Nothing result means the wrapper was absent or nil,
                ' while an empty array means the wrapper had no items.
                Return Me.validationErrorsField
            End Get
            Set
                Me.validationErrorsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for message submission. Result throws on error or cancellation, then
    ''' casts slot 0 to SubmitLIMBMessageResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class submitLIMBMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Same by-reference storage as the other completion classes.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SubmitLIMBMessageResp
            Get
                Me.RaiseExceptionIfNecessary
                ' A mismatched slot 0 type fails here with InvalidCastException, not at
                ' construction time.
                Return CType(Me.results(0),SubmitLIMBMessageResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for logout. It holds only the error pair, declared with minorErrorCode first, which
    ''' affects element order when XmlSerializer follows declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class LogoutResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Nil-capable text. It round-trips Nothing through an xsi:nil element because of
        ''' IsNullable on its property.
        ''' </summary>
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Enum default is its zero value whenever the element is missing on read.
        ''' </summary>
        Private errorCodeField As LogoutErrorEnum
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As LogoutErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for logout. Result throws for error or cancellation, otherwise casts
    ''' slot 0 to LogoutResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the given array reference.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LogoutResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 passes through as Nothing.
                Return CType(Me.results(0),LogoutResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for keep-alive. Unlike most responses here it has no errorCode member, only an
    ''' apiVersion string and minorErrorCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class KeepAliveResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Text exactly as received. Nothing when the element was absent or nil.
        ''' </summary>
        Private apiVersionField As String
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' IsNullable:=true, so Nothing is sent as xsi:nil instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property apiVersion() As String
            Get
                Return Me.apiVersionField
            End Get
            Set
                Me.apiVersionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for keep-alive. Result follows the same throw-then-cast sequence with
    ''' KeepAliveResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class keepAliveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As KeepAliveResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is KeepAliveResp.
                Return CType(Me.results(0),KeepAliveResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for browsing events. It can return child events, market summaries and coupon links
    ''' together, each as an optional array, plus the parent id they belong to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetEventsResp
        Inherits APIResponse
        
        Private errorCodeField As GetEventsErrorEnum
        
        ''' <summary>
        ''' Nothing when the reply had no eventItems wrapper or a nil one. A zero-length array means
        ''' an empty wrapper.
        ''' </summary>
        Private eventItemsField() As BFEvent
        
        ''' <summary>
        ''' Integer default 0 covers both an absent element and an explicit zero.
        ''' </summary>
        Private eventParentIdField As Integer
        
        Private marketItemsField() As MarketSummary
        
        Private couponLinksField() As CouponLink
        
        Private minorErrorCodeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetEventsErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray without XmlArrayItem, so each item element takes the name XmlSerializer assigns
        ''' to BFEvent. IsNullable:=true writes a Nothing array as a nil wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property eventItems() As BFEvent()
            Get
                Return Me.eventItemsField
            End Get
            Set
                Me.eventItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, since an Integer cannot be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property eventParentId() As Integer
            Get
                Return Me.eventParentIdField
            End Get
            Set
                Me.eventParentIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper and nil rules as eventItems, with MarketSummary items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property marketItems() As MarketSummary()
            Get
                Return Me.marketItemsField
            End Get
            Set
                Me.marketItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper and nil rules again, with CouponLink items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property couponLinks() As CouponLink()
            Get
                Return Me.couponLinksField
            End Get
            Set
                Me.couponLinksField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared last, so its element follows the arrays when XmlSerializer uses declaration
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for event browsing. Result rethrows any error or cancellation, then
    ''' casts slot 0 to GetEventsResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEventsResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is GetEventsResp.
                Return CType(Me.results(0),GetEventsResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response listing event types. It is returned by two different completed-event classes, for
    ''' active and for all event types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetEventTypesResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Array of EventType. Nothing versus empty follows the XmlArray rules described for
        ''' eventItems.
        ''' </summary>
        Private eventTypeItemsField() As EventType
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Typed with the same GetEventsErrorEnum as GetEventsResp, so one handler can interpret
        ''' errors from either response.
        ''' </summary>
        Private errorCodeField As GetEventsErrorEnum
        
        ''' <summary>
        ''' Items take the default element name XmlSerializer assigns to EventType, inside an
        ''' eventTypeItems wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property eventTypeItems() As EventType()
            Get
                Return Me.eventTypeItemsField
            End Get
            Set
                Me.eventTypeItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As GetEventsErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a GetEventTypesResp. It is identical in behaviour to
    ''' getAllEventTypesCompletedEventArgs and differs only in class identity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getActiveEventTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEventTypesResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is GetEventTypesResp, shared with the all-event-types variant.
                Return CType(Me.results(0),GetEventTypesResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Second completion class over GetEventTypesResp. Handlers can tell the two calls apart only
    ''' by this type or by UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAllEventTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEventTypesResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Same cast as the active-event-types variant.
                Return CType(Me.results(0),GetEventTypesResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response describing subscriptions. It has no errorCode member, only minorErrorCode and the
    ''' subscription list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetSubscriptionInfoResp
        Inherits APIResponse
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Nothing when the subscriptions wrapper is absent or nil.
        ''' </summary>
        Private subscriptionsField() As Subscription
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Subscription is written as an item element inside a subscriptions wrapper, using
        ''' default item naming.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property subscriptions() As Subscription()
            Get
                Return Me.subscriptionsField
            End Get
            Set
                Me.subscriptionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for subscription info. Result throws for error or cancellation, then
    ''' casts slot 0 to GetSubscriptionInfoResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSubscriptionInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetSubscriptionInfoResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is GetSubscriptionInfoResp.
                Return CType(Me.results(0),GetSubscriptionInfoResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for a card deposit. It reports an error code, a transaction id, a fee, a net amount
    ''' and the minimum and maximum amounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class DepositFromPaymentCardResp
        Inherits APIResponse
        
        Private errorCodeField As PaymentsErrorEnum
        
        ''' <summary>
        ''' The four Double amounts default to 0 when their elements are missing, so 0 cannot be
        ''' told apart from absent.
        ''' </summary>
        Private feeField As Double
        
        Private maxAmountField As Double
        
        Private minAmountField As Double
        
        Private minorErrorCodeField As String
        
        Private netAmountField As Double
        
        ''' <summary>
        ''' Plain string whose property has no IsNullable, so a Nothing value is simply omitted from
        ''' written XML.
        ''' </summary>
        Private transactionIdField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As PaymentsErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as xs:double text. No relation between fee, netAmount and the limits is enforced
        ''' by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fee() As Double
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any Double, including values below minAmount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property maxAmount() As Double
            Get
                Return Me.maxAmountField
            End Get
            Set
                Me.maxAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property minAmount() As Double
            Get
                Return Me.minAmountField
            End Get
            Set
                Me.minAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property netAmount() As Double
            Get
                Return Me.netAmountField
            End Get
            Set
                Me.netAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without IsNullable, a Nothing transactionId yields no element rather than a nil one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property transactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a card deposit. Result throws for error or cancellation, then casts
    ''' slot 0 to DepositFromPaymentCardResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class depositFromPaymentCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DepositFromPaymentCardResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is DepositFromPaymentCardResp.
                Return CType(Me.results(0),DepositFromPaymentCardResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for adding a card. It holds the error pair and the resulting PaymentCard.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class AddPaymentCardResp
        Inherits APIResponse
        
        Private errorCodeField As AddPaymentCardErrorEnum
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Single PaymentCard value. Its property has no IsNullable, so a Nothing card is left out
        ''' of written XML.
        ''' </summary>
        Private paymentCardField As PaymentCard
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As AddPaymentCardErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element named paymentCard, unqualified like every other member in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paymentCard() As PaymentCard
            Get
                Return Me.paymentCardField
            End Get
            Set
                Me.paymentCardField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for adding a card. Result follows the throw-then-cast sequence with
    ''' AddPaymentCardResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addPaymentCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddPaymentCardResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is AddPaymentCardResp.
                Return CType(Me.results(0),AddPaymentCardResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Response for deleting a card. Besides the error pair it echoes the card's descriptive fields
    ''' as separate strings and an enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class DeletePaymentCardResp
        Inherits APIResponse
        
        Private errorCodeField As DeletePaymentCardErrorEnum
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' The descriptive strings below lack IsNullable except issuingCountry, so Nothing values
        ''' are omitted rather than sent as nil.
        ''' </summary>
        Private nickNameField As String
        
        Private billingNameField As String
        
        Private cardShortNumberField As String
        
        ''' <summary>
        ''' Enum value. If the element is missing it keeps the zero value, and unknown member text
        ''' makes deserialization throw.
        ''' </summary>
        Private cardTypeField As CardTypeEnum
        
        Private issuingCountryField As String
        
        ''' <summary>
        ''' Kept as a string, so no date parsing or validation happens. The text is stored exactly
        ''' as received.
        ''' </summary>
        Private expiryDateField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As DeletePaymentCardErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minorErrorCode() As String
            Get
                Return Me.minorErrorCodeField
            End Get
            Set
                Me.minorErrorCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nickName() As String
            Get
                Return Me.nickNameField
            End Get
            Set
                Me.nickNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set
                Me.billingNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardShortNumber() As String
            Get
                Return Me.cardShortNumberField
            End Get
            Set
                Me.cardShortNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardType() As CardTypeEnum
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only nil-capable descriptive field here: Nothing is written as xsi:nil and read back
        ''' as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property issuingCountry() As String
            Get
                Return Me.issuingCountryField
            End Get
            Set
                Me.issuingCountryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element text is copied verbatim into the string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property expiryDate() As String
            Get
                Return Me.expiryDateField
            End Get
            Set
                Me.expiryDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for deleting a card. Result rethrows any error or cancellation, then
    ''' casts slot 0 to DeletePaymentCardResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deletePaymentCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DeletePaymentCardResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is DeletePaymentCardResp.
                Return CType(Me.results(0),DeletePaymentCardResp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for updating a card. Result rethrows any error or cancellation, then
    ''' casts slot 0 to UpdatePaymentCardResp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updatePaymentCardCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as given, as in every completion class here.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As UpdatePaymentCardResp
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast target is UpdatePaymentCardResp. A slot 0 of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),UpdatePaymentCardResp)
            End Get
        End Property
    End Class
    
End Namespace

' Data-transfer classes that XmlSerializer turns into SOAP message bodies and builds back from
' them: request types derived from APIRequest, plus currency, payment card, subscription, event
' type and coupon records read from responses. None of the classes has logic of its own. Each
' property reads or writes one private backing field, and the attributes alone decide the XML
' shape: element names, the shared type namespace, whether a missing value is left out or sent as
' nil, and how arrays are wrapped. Larger records hold smaller ones: Subscription holds an array
' of ServiceCall, SubmitLIMBMessageReq holds message objects, and CurrencyV2 extends Currency. No
' call order is needed beyond filling the properties before serializing.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BFGlobalService

    ''' <summary>
    ''' Request holding one payment card's details. XmlSerializer writes any members inherited from
    ''' APIRequest first, then these elements in declaration order, so moving a property changes
    ''' where its element appears in the message. The type namespace on XmlType applies to the type;
    ''' every element here is marked Unqualified, so the child elements are written without a
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class AddPaymentCardReq
        Inherits APIRequest

        ''' <summary>
        ''' Kept as a string, not a number, so leading zeros and spaces are sent exactly as the
        ''' caller stored them; nothing here checks length or format.
        ''' </summary>
        Private cardNumberField As String

        ''' <summary>
        ''' Enum fields start at zero. An unset cardType is written as the CardTypeEnum member whose
        ''' value is zero; if no member has that value, XmlSerializer throws when it serializes the
        ''' object.
        ''' </summary>
        Private cardTypeField As CardTypeEnum

        ''' <summary>
        ''' Dates on this request are plain strings, not Date values, so the caller alone decides
        ''' their text format; the serializer copies them into the XML unchanged.
        ''' </summary>
        Private startDateField As String

        Private expiryDateField As String

        Private issueNumberField As String

        Private billingNameField As String

        Private nickNameField As String

        ''' <summary>
        ''' Sits in a Serializable class, so runtime serialization of this object includes this
        ''' field along with the rest.
        ''' </summary>
        Private passwordField As String

        Private address1Field As String

        Private address2Field As String

        Private address3Field As String

        Private address4Field As String

        Private townField As String

        Private countyField As String

        Private zipCodeField As String

        Private countryField As String

        ''' <summary>
        ''' Like cardType, an enum that cannot be left out: its value, zero unless assigned, is
        ''' written every time the request is serialized.
        ''' </summary>
        Private cardStatusField As PaymentCardStatusEnum

        ''' <summary>
        ''' No IsNullable here, so a Nothing card number produces no element at all, while an empty
        ''' string produces an empty cardNumber element; the server sees these two cases
        ''' differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardNumber() As String
            Get
                Return Me.cardNumberField
            End Get
            Set
                ' The setter stores the value with no trimming or validation; the same pattern
                ' holds for every property in this file, so any checks belong to the caller.
                Me.cardNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' The value is written as the enum member's name, or as its XmlEnum name if the enum
        ''' declares one, not as the underlying number.
        ''' </summary>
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
        ''' IsNullable true: when startDate is Nothing the element is still sent as an empty
        ''' startDate element marked xsi:nil="true" instead of being left out. For example, a card
        ''' with no start date yields that nil element, and cardNumber = Nothing yields nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property startDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property

        ''' <summary>
        ''' Not nullable, so a Nothing expiry date is left out of the message entirely.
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

        ''' <summary>
        ''' Nullable like startDate, so leaving it Nothing still sends an explicit nil issueNumber
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property issueNumber() As String
            Get
                Return Me.issueNumberField
            End Get
            Set
                Me.issueNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Left out of the XML when Nothing, so the caller must set it if the receiving side needs
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set
                Me.billingNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rule as billingName: no element is written when the value is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nickName() As String
            Get
                Return Me.nickNameField
            End Get
            Set
                Me.nickNameField = value
            End Set
        End Property

        ''' <summary>
        ''' A non-nullable string: when it is Nothing no password element is sent. In
        ''' DepositFromPaymentCardReq the same name is nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property

        ''' <summary>
        ''' The first address line is the only address property on this request without IsNullable.
        ''' Lines two to four, town, county, zipCode and country all send nil when Nothing, while a
        ''' Nothing address1 is simply left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property address1() As String
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property

        ''' <summary>
        ''' Sends xsi:nil when Nothing. The nullable address and location properties below follow
        ''' the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property address2() As String
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property address3() As String
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property address4() As String
            Get
                Return Me.address4Field
            End Get
            Set
                Me.address4Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property county() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property

        ''' <summary>
        ''' Named zipCode here; PaymentCard names the matching element postcode, so values must be
        ''' copied across by hand between the two types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property zipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' A free string with no length or code check. PaymentCard instead carries an ISO3-named
        ''' field for the billing country.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property

        ''' <summary>
        ''' Placed last, so it is written after country. Because it is an enum it always appears,
        ''' and an unassigned value is written as the zero member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardStatus() As PaymentCardStatusEnum
            Get
                Return Me.cardStatusField
            End Get
            Set
                Me.cardStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request to pay money in through a card already on record, named by cardIdentifier and not by
    ''' the full card data. Inherited APIRequest members are written before amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class DepositFromPaymentCardReq
        Inherits APIRequest

        ''' <summary>
        ''' A Double, so a value such as 10.1 may not be exactly representable; XmlConvert writes
        ''' the shortest round-trip form, for example "10.1", and NaN or infinity would be sent as
        ''' "NaN" or "INF".
        ''' </summary>
        Private amountField As Double

        Private cardIdentifierField As String

        Private cv2Field As String

        Private passwordField As String

        ''' <summary>
        ''' A value type with no IsNullable, so an unassigned amount is sent as
        ''' &lt;amount&gt;0&lt;/amount&gt; and not left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable: a Nothing identifier sends an explicit nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property cardIdentifier() As String
            Get
                Return Me.cardIdentifierField
            End Get
            Set
                Me.cardIdentifierField = value
            End Set
        End Property

        ''' <summary>
        ''' Also nullable, so a deposit built without cv2 still sends a cv2 element marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property cv2() As String
            Get
                Return Me.cv2Field
            End Get
            Set
                Me.cv2Field = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the password on AddPaymentCardReq, this one is nullable and sends xsi:nil when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Adds no elements of its own, so its XML holds only what APIRequest contributes.
    ''' KeepAliveReq, LogoutReq and RetrieveLIMBMessageReq have the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetSubscriptionInfoReq
        Inherits APIRequest
    End Class

    ''' <summary>
    ''' Request with a single optional locale.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetEventTypesReq
        Inherits APIRequest

        Private localeField As String

        ''' <summary>
        ''' Nullable: with no locale set, the element is sent as nil instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property locale() As String
            Get
                Return Me.localeField
            End Get
            Set
                Me.localeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for the children of one parent event, with an optional locale.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class GetEventsReq
        Inherits APIRequest

        ''' <summary>
        ''' An Integer with no null state, so zero is what gets sent if the caller never assigns it.
        ''' </summary>
        Private eventParentIdField As Integer

        Private localeField As String

        ''' <summary>
        ''' Written as the element eventParentId; an unassigned value appears as
        ''' &lt;eventParentId&gt;0&lt;/eventParentId&gt;, and the code cannot tell that apart from a
        ''' real id of zero.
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
        ''' Same nil-when-Nothing rule as GetEventTypesReq.locale.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property locale() As String
            Get
                Return Me.localeField
            End Get
            Set
                Me.localeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' No fields of its own; only the inherited APIRequest content is serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class KeepAliveReq
        Inherits APIRequest
    End Class

    ''' <summary>
    ''' Also empty; its XML body contains only the APIRequest members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class LogoutReq
        Inherits APIRequest
    End Class

    ''' <summary>
    ''' Request that can carry several message objects at once. Each single message property is
    ''' non-nullable, so a message left as Nothing sends no element, and only the messages the
    ''' caller fills in go out, in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitLIMBMessageReq
        Inherits APIRequest

        ''' <summary>
        ''' Non-nullable: left out of the XML when Nothing.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' Each of these fields holds a reference to a separately defined message object; the
        ''' object's own attributes decide what goes inside its element.
        ''' </summary>
        Private submitPersonalMessageField As SubmitPersonalLIMBMessage

        Private submitTCPrivacyPolicyChangeMessageField As SubmitTCPrivacyPolicyChangeLIMBMessage

        Private submitPasswordChangeMessageField As SubmitPasswordChangeLIMBMessage

        Private submitBirthDateCheckMessageField As SubmitBirthDateCheckLIMBMessage

        Private submitAddressCheckMessageField As SubmitAddressCheckLIMBMessage

        Private submitContactDetailsCheckMessageField As SubmitContactDetailsCheckLIMBMessage

        Private submitChatNameChangeMessageField As SubmitChatNameChangeLIMBMessage

        ''' <summary>
        ''' An array field. Setting it stores the caller's array reference itself, so later changes
        ''' to that array's items show up when the request is serialized.
        ''' </summary>
        Private submitCardBillingAddressCheckItemsField() As SubmitCardBillingAddressCheckLIMBMessage

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as submitPersonalMessage only when the field is not Nothing. The six message
        ''' properties that follow behave the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitPersonalMessage() As SubmitPersonalLIMBMessage
            Get
                Return Me.submitPersonalMessageField
            End Get
            Set
                Me.submitPersonalMessageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitTCPrivacyPolicyChangeMessage() As SubmitTCPrivacyPolicyChangeLIMBMessage
            Get
                Return Me.submitTCPrivacyPolicyChangeMessageField
            End Get
            Set
                Me.submitTCPrivacyPolicyChangeMessageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitPasswordChangeMessage() As SubmitPasswordChangeLIMBMessage
            Get
                Return Me.submitPasswordChangeMessageField
            End Get
            Set
                Me.submitPasswordChangeMessageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitBirthDateCheckMessage() As SubmitBirthDateCheckLIMBMessage
            Get
                Return Me.submitBirthDateCheckMessageField
            End Get
            Set
                Me.submitBirthDateCheckMessageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitAddressCheckMessage() As SubmitAddressCheckLIMBMessage
            Get
                Return Me.submitAddressCheckMessageField
            End Get
            Set
                Me.submitAddressCheckMessageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitContactDetailsCheckMessage() As SubmitContactDetailsCheckLIMBMessage
            Get
                Return Me.submitContactDetailsCheckMessageField
            End Get
            Set
                Me.submitContactDetailsCheckMessageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submitChatNameChangeMessage() As SubmitChatNameChangeLIMBMessage
            Get
                Return Me.submitChatNameChangeMessageField
            End Get
            Set
                Me.submitChatNameChangeMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray wraps the items in one submitCardBillingAddressCheckItems element, and
        ''' XmlArrayItem names each child submitCardBillingAddressCheckLIMBMessage. Because
        ''' IsNullable is true, a Nothing array sends the wrapper marked nil, while an empty array
        ''' sends an empty wrapper. Two items give one wrapper holding two child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("submitCardBillingAddressCheckLIMBMessage")>  _
        Public Property submitCardBillingAddressCheckItems() As SubmitCardBillingAddressCheckLIMBMessage()
            Get
                Return Me.submitCardBillingAddressCheckItemsField
            End Get
            Set
                Me.submitCardBillingAddressCheckItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' No members of its own; it serializes to the inherited APIRequest content only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveLIMBMessageReq
        Inherits APIRequest
    End Class

    ''' <summary>
    ''' Currency record. XmlInclude registers CurrencyV2 with the serializer, so a CurrencyV2 stored
    ''' where a Currency is expected is written with an xsi:type attribute and read back as
    ''' CurrencyV2; without that registration the serializer would reject the derived type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CurrencyV2))>  _
    Public Class Currency

        Private currencyCodeField As String

        ''' <summary>
        ''' A plain Double with no null state, so a record missing the element reads back as 0.
        ''' </summary>
        Private rateGBPField As Double

        ''' <summary>
        ''' Nullable: a Nothing code is written as nil and not left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property currencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Its value is stored as received; nothing here converts amounts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rateGBP() As Double
            Get
                Return Me.rateGBPField
            End Get
            Set
                Me.rateGBPField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Extends Currency. The serializer writes currencyCode and rateGBP from the base first, then
    ''' the three minimums below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class CurrencyV2
        Inherits Currency

        ''' <summary>
        ''' Nullable(Of Double) separates "no value" from zero: Nothing stays Nothing after a round
        ''' trip, while 0 is sent as &lt;minimumStake&gt;0&lt;/minimumStake&gt;.
        ''' </summary>
        Private minimumStakeField As System.Nullable(Of Double)

        Private minimumRangeStakeField As System.Nullable(Of Double)

        Private minimumBSPLayLiabilityField As System.Nullable(Of Double)

        ''' <summary>
        ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil="true". On
        ''' reading, both a nil element and a missing element leave the property as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minimumStake() As System.Nullable(Of Double)
            Get
                Return Me.minimumStakeField
            End Get
            Set
                Me.minimumStakeField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nil handling as minimumStake.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minimumRangeStake() As System.Nullable(Of Double)
            Get
                Return Me.minimumRangeStakeField
            End Get
            Set
                Me.minimumRangeStakeField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nil handling; a value of 2.5 is written as 2.5 and a missing one as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property minimumBSPLayLiability() As System.Nullable(Of Double)
            Get
                Return Me.minimumBSPLayLiabilityField
            End Get
            Set
                Me.minimumBSPLayLiabilityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Payment card record as read back from a response. It shares several element names with
    ''' AddPaymentCardReq but not all of them: here the address fields are billingAddress1 to
    ''' billingAddress4, along with postcode and billingCountryIso3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class PaymentCard

        Private nickNameField As String

        ''' <summary>
        ''' Holds whatever shortened card number text the response carries; this class does no
        ''' masking.
        ''' </summary>
        Private cardShortNumberField As String

        Private expiryDateField As String

        Private startDateField As String

        Private issueNumberField As String

        Private cardTypeField As CardTypeEnum

        Private issuingCountryIso3Field As String

        ''' <summary>
        ''' The three totals are Nullable(Of Double), so a card whose response omits a total reads
        ''' back as Nothing, not 0. A reader must check HasValue before arithmetic; reading .Value
        ''' on Nothing throws InvalidOperationException.
        ''' </summary>
        Private totalDepositsField As System.Nullable(Of Double)

        Private totalWithdrawalsField As System.Nullable(Of Double)

        Private netDepositsField As System.Nullable(Of Double)

        ''' <summary>
        ''' Kept as a free string and not an enum, so new status texts deserialize without error.
        ''' </summary>
        Private validationStatusField As String

        Private billingNameField As String

        Private billingAddress1Field As String

        Private billingAddress2Field As String

        Private billingAddress3Field As String

        Private billingAddress4Field As String

        Private townField As String

        Private countyField As String

        Private postcodeField As String

        Private billingCountryIso3Field As String

        Private cardStatusField As PaymentCardStatusEnum

        ''' <summary>
        ''' Not nullable: on reading, a missing nickName leaves the property Nothing, and on
        ''' writing, Nothing produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nickName() As String
            Get
                Return Me.nickNameField
            End Get
            Set
                Me.nickNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Same omission rule as nickName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardShortNumber() As String
            Get
                Return Me.cardShortNumberField
            End Get
            Set
                Me.cardShortNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' A string date, as on the request, copied unchanged.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property startDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property issueNumber() As String
            Get
                Return Me.issueNumberField
            End Get
            Set
                Me.issueNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' An enum with no null state. When reading, element text that matches no CardTypeEnum
        ''' member makes XmlSerializer throw, so a card type the enum does not know stops the whole
        ''' response from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardType() As CardTypeEnum
            Get
                Return Me.cardTypeField
            End Get
            Set
                Me.cardTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property issuingCountryIso3() As String
            Get
                Return Me.issuingCountryIso3Field
            End Get
            Set
                Me.issuingCountryIso3Field = value
            End Set
        End Property

        ''' <summary>
        ''' Reading &lt;totalDeposits xsi:nil="true"/&gt; gives Nothing. Reading 150.25 gives
        ''' 150.25; no total is computed here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property totalDeposits() As System.Nullable(Of Double)
            Get
                Return Me.totalDepositsField
            End Get
            Set
                Me.totalDepositsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property totalWithdrawals() As System.Nullable(Of Double)
            Get
                Return Me.totalWithdrawalsField
            End Get
            Set
                Me.totalWithdrawalsField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as received. netDeposits is stored independently of the other two totals, and
        ''' nothing here computes it from them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property netDeposits() As System.Nullable(Of Double)
            Get
                Return Me.netDepositsField
            End Get
            Set
                Me.netDepositsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property validationStatus() As String
            Get
                Return Me.validationStatusField
            End Get
            Set
                Me.validationStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' The only billing text field here without IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billingName() As String
            Get
                Return Me.billingNameField
            End Get
            Set
                Me.billingNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable billing lines send xsi:nil when Nothing; the same holds up to
        ''' billingCountryIso3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property billingAddress1() As String
            Get
                Return Me.billingAddress1Field
            End Get
            Set
                Me.billingAddress1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property billingAddress2() As String
            Get
                Return Me.billingAddress2Field
            End Get
            Set
                Me.billingAddress2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property billingAddress3() As String
            Get
                Return Me.billingAddress3Field
            End Get
            Set
                Me.billingAddress3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property billingAddress4() As String
            Get
                Return Me.billingAddress4Field
            End Get
            Set
                Me.billingAddress4Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property county() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property postcode() As String
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property billingCountryIso3() As String
            Get
                Return Me.billingCountryIso3Field
            End Get
            Set
                Me.billingCountryIso3Field = value
            End Set
        End Property

        ''' <summary>
        ''' Enum placed last; the same unknown-value rule as cardType applies when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cardStatus() As PaymentCardStatusEnum
            Get
                Return Me.cardStatusField
            End Get
            Set
                Me.cardStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry in a subscription's services array: a service type with a usage limit, a count and
    ''' a period. Nothing in this class compares usageCount with maxUsages or moves periodExpiry on;
    ''' those numbers are only carried.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ServiceCall

        Private maxUsagesField As Integer

        ''' <summary>
        ''' A Long, so it can hold values beyond the Integer range; its unit is not stated in this
        ''' code.
        ''' </summary>
        Private periodField As Long

        ''' <summary>
        ''' A Date value. XmlSerializer writes it as xs:dateTime and picks the form by DateTimeKind:
        ''' Utc adds a trailing Z, Local adds the machine's offset, and Unspecified adds no zone.
        ''' </summary>
        Private periodExpiryField As Date

        Private serviceTypeField As ServiceEnum

        Private usageCountField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property maxUsages() As Integer
            Get
                Return Me.maxUsagesField
            End Get
            Set
                Me.maxUsagesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property period() As Long
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = value
            End Set
        End Property

        ''' <summary>
        ''' Not nullable, so an unset expiry is sent as Date's default value; a missing element
        ''' reads back as that same default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property periodExpiry() As Date
            Get
                Return Me.periodExpiryField
            End Get
            Set
                Me.periodExpiryField = value
            End Set
        End Property

        ''' <summary>
        ''' An enum read with the same rule as the other enums: element text that matches no
        ''' ServiceEnum member makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serviceType() As ServiceEnum
            Get
                Return Me.serviceTypeField
            End Get
            Set
                Me.serviceTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Integer with default 0 when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property usageCount() As Integer
            Get
                Return Me.usageCountField
            End Get
            Set
                Me.usageCountField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Subscription record: billing figures, product identity, status and the services array. All
    ''' fields except productName and services are value types, so a missing element reads back as
    ''' 0, False or the default Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class Subscription

        ''' <summary>
        ''' Like setupCharge below, a Double with no null state.
        ''' </summary>
        Private billingAmountField As Double

        Private billingDateField As Date

        Private billingPeriodField As BillingPeriodEnum

        Private productIdField As Integer

        Private productNameField As String

        ''' <summary>
        ''' Holds ServiceCall records. It is Nothing when the response carries a nil services
        ''' element.
        ''' </summary>
        Private servicesField() As ServiceCall

        Private setupChargeField As Double

        ''' <summary>
        ''' Stored separately from setupCharge; nothing here links the flag to the amount.
        ''' </summary>
        Private setupChargeActiveField As Boolean

        Private statusField As SubscriptionStatusEnum

        Private subscribedDateField As Date

        ''' <summary>
        ''' Boolean is written as "true" or "false", and a missing element reads as False.
        ''' </summary>
        Private vatEnabledField As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billingAmount() As Double
            Get
                Return Me.billingAmountField
            End Get
            Set
                Me.billingAmountField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billingDate() As Date
            Get
                Return Me.billingDateField
            End Get
            Set
                Me.billingDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property billingPeriod() As BillingPeriodEnum
            Get
                Return Me.billingPeriodField
            End Get
            Set
                Me.billingPeriodField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property productName() As String
            Get
                Return Me.productNameField
            End Get
            Set
                Me.productNameField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray with no XmlArrayItem, so each child is named after the item type, ServiceCall,
        ''' inside a services wrapper. With IsNullable true, Nothing sends the wrapper marked nil,
        ''' while an empty array sends an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property services() As ServiceCall()
            Get
                Return Me.servicesField
            End Get
            Set
                Me.servicesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property setupCharge() As Double
            Get
                Return Me.setupChargeField
            End Get
            Set
                Me.setupChargeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property setupChargeActive() As Boolean
            Get
                Return Me.setupChargeActiveField
            End Get
            Set
                Me.setupChargeActiveField = value
            End Set
        End Property

        ''' <summary>
        ''' Another enum; text that matches no SubscriptionStatusEnum member makes deserialization
        ''' throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property status() As SubscriptionStatusEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Same DateTimeKind-dependent form as ServiceCall.periodExpiry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subscribedDate() As Date
            Get
                Return Me.subscribedDateField
            End Get
            Set
                Me.subscribedDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vatEnabled() As Boolean
            Get
                Return Me.vatEnabledField
            End Get
            Set
                Me.vatEnabledField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event type record: id, name, nextMarketId and exchangeId. The three Integer fields read back
    ''' as 0 when their elements are missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class EventType

        Private idField As Integer

        Private nameField As String

        Private nextMarketIdField As Integer

        Private exchangeIdField As Integer

        ''' <summary>
        ''' Zero is both the default and a possible id, so a missing id cannot be told apart from an
        ''' id of zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable: a nil name element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer with no null state; a response that leaves it out yields 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nextMarketId() As Integer
            Get
                Return Me.nextMarketIdField
            End Get
            Set
                Me.nextMarketIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property exchangeId() As Integer
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Two-field record pairing an integer couponId with a nullable couponName; serialized the same
    ''' way as the other records here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class CouponLink

        Private couponIdField As Integer

        Private couponNameField As String

        ''' <summary>
        ''' Not nullable, so an unassigned couponId is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property couponId() As Integer
            Get
                Return Me.couponIdField
            End Get
            Set
                Me.couponIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable: Nothing is written as an element marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property couponName() As String
            Get
                Return Me.couponNameField
            End Get
            Set
                Me.couponNameField = value
            End Set
        End Property
    End Class

End Namespace

' Defines the data shapes that XmlSerializer maps to and from the service's XML messages: market
' and event listings, eight account-check message records, a response header, and an abstract
' response base with two concrete responses. No type holds logic; each property only reads or
' writes its private backing field, so values pass from the XML into the fields and back out
' unchanged and unvalidated. The serializer takes element names, namespaces and nil handling from
' the public properties and their attributes, while the Serializable attribute lets binary
' serialization copy the private fields. Responses are read polymorphically: the serializer picks
' a concrete APIResponse subclass from the XmlInclude list and then fills the inherited header
' before the subclass's own members.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BFGlobalService
    
    ''' <summary>
    ''' Holds one market's listing data. XmlType puts the type itself in the service namespace, but
    ''' each property below uses Unqualified form, so its child elements carry no namespace. If Form
    ''' were changed, the serializer would look for namespaced children, skip the existing ones as
    ''' unknown and leave the properties at their defaults. DebuggerStepThrough makes step-into pass
    ''' over these one-line accessors, and DesignerCategory "code" keeps the designer from opening
    ''' the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class MarketSummary
        
        ''' <summary>
        ''' The XML element names come from the public properties, but binary serialization under
        ''' the Serializable attribute copies these private fields by name. Renaming or retyping a
        ''' field therefore changes the binary format even when the XML stays the same.
        ''' </summary>
        Private eventTypeIdField As Integer
        
        ''' <summary>
        ''' marketId is a plain Integer, so a market read from XML without this element ends up with
        ''' id 0. In this class that cannot be told apart from a real 0.
        ''' </summary>
        Private marketIdField As Integer
        
        Private marketNameField As String
        
        ''' <summary>
        ''' Enum values are written as their XML names. When reading, text that matches no member of
        ''' MarketTypeEnum makes deserialization throw InvalidOperationException; there is no
        ''' fallback value.
        ''' </summary>
        Private marketTypeField As MarketTypeEnum
        
        Private marketTypeVariantField As MarketTypeVariantEnum
        
        Private menuLevelField As Integer
        
        Private orderIndexField As Integer
        
        ''' <summary>
        ''' Date is a value type, so a missing startTime element leaves Date.MinValue. On writing,
        ''' the serializer emits xs:dateTime with its offset taken from the value's Kind: a Utc
        ''' value gets a trailing Z, a Local value gets the machine's offset, and an Unspecified
        ''' value gets no offset.
        ''' </summary>
        Private startTimeField As Date
        
        ''' <summary>
        ''' The time zone is carried as free text beside startTime; nothing here combines the two or
        ''' converts startTime with it.
        ''' </summary>
        Private timezoneField As String
        
        Private venueField As String
        
        ''' <summary>
        ''' Stored exactly as received. The setter accepts any Integer, including negatives, so
        ''' range checks are left to whoever reads the value.
        ''' </summary>
        Private betDelayField As Integer
        
        Private numberOfWinnersField As Integer
        
        Private eventParentIdField As Integer
        
        Private exchangeIdField As Integer
        
        ''' <summary>
        ''' This element has no IsNullable, and the Integer type cannot hold Nothing, so it is
        ''' written even when it holds 0. After reading, a missing element and an explicit zero look
        ''' the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property eventTypeId() As Integer
            Get
                Return Me.eventTypeIdField
            End Get
            Set
                Me.eventTypeIdField = value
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
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing name serialize as an empty element marked
        ''' xsi:nil="true" rather than being left out. An incoming nil element reads back as
        ''' Nothing, not as an empty string, so callers that use marketName have to handle Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property marketName() As String
            Get
                Return Me.marketNameField
            End Get
            Set
                Me.marketNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the enum member's XML name, not its number. Changing a member name in
        ''' MarketTypeEnum therefore changes what is written and what can be read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketType() As MarketTypeEnum
            Get
                Return Me.marketTypeField
            End Get
            Set
                Me.marketTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same enum handling as marketType. An unrecognised variant name in incoming XML fails the
        ''' whole deserialization, not just this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property marketTypeVariant() As MarketTypeVariantEnum
            Get
                Return Me.marketTypeVariantField
            End Get
            Set
                Me.marketTypeVariantField = value
            End Set
        End Property
        
        ''' <summary>
        ''' menuLevel and orderIndex are kept exactly as received. No sorting or grouping by them
        ''' happens in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property menuLevel() As Integer
            Get
                Return Me.menuLevelField
            End Get
            Set
                Me.menuLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orderIndex() As Integer
            Get
                Return Me.orderIndexField
            End Get
            Set
                Me.orderIndexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kind matters when round-tripping. For example, a value built with Kind Utc at 12:00 is
        ''' written with a Z suffix, while the same clock time with Kind Local is written with the
        ''' local offset and so names a different instant.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property startTime() As Date
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable text. Nothing travels as xsi:nil and comes back as Nothing, and an empty string
        ''' travels as an empty element without nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property timezone() As String
            Get
                Return Me.timezoneField
            End Get
            Set
                Me.timezoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as timezone. A market without a venue yields Nothing after reading if
        ''' the sender marked the element nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property venue() As String
            Get
                Return Me.venueField
            End Get
            Set
                Me.venueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with no IsNullable, so a missing element reads as 0 and 0 is written out like
        ''' any other value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property betDelay() As Integer
            Get
                Return Me.betDelayField
            End Get
            Set
                Me.betDelayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored unchecked. A value of 0 or below is accepted and written as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property numberOfWinners() As Integer
            Get
                Return Me.numberOfWinnersField
            End Get
            Set
                Me.numberOfWinnersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer link to another event id. Nothing here checks that the id refers to
        ''' anything.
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
        ''' Defaults to 0 when the element is absent in incoming XML.
        ''' </summary>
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
    ''' Holds one event entry. It repeats eventTypeId, menuLevel, orderIndex, startTime and timezone
    ''' from MarketSummary with the same attributes, but the two classes share no base type. A
    ''' change to one shape leaves the other untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class BFEvent
        
        ''' <summary>
        ''' eventId is a value-type Integer, so it reads as 0 when the element is missing.
        ''' </summary>
        Private eventIdField As Integer
        
        Private eventNameField As String
        
        Private eventTypeIdField As Integer
        
        Private menuLevelField As Integer
        
        Private orderIndexField As Integer
        
        ''' <summary>
        ''' Same Date handling as MarketSummary.startTime: MinValue when absent, and the offset on
        ''' output follows the value's Kind.
        ''' </summary>
        Private startTimeField As Date
        
        Private timezoneField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property eventId() As Integer
            Get
                Return Me.eventIdField
            End Get
            Set
                Me.eventIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true: Nothing becomes an xsi:nil element, and a nil element reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property eventName() As String
            Get
                Return Me.eventNameField
            End Get
            Set
                Me.eventNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written even when 0, so a reader sees an explicit 0 rather than a missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property eventTypeId() As Integer
            Get
                Return Me.eventTypeIdField
            End Get
            Set
                Me.eventTypeIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property menuLevel() As Integer
            Get
                Return Me.menuLevelField
            End Get
            Set
                Me.menuLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property orderIndex() As Integer
            Get
                Return Me.orderIndexField
            End Get
            Set
                Me.orderIndexField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property startTime() As Date
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text zone stored beside startTime. Nothing here combines or converts the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property timezone() As String
            Get
                Return Me.timezoneField
            End Get
            Set
                Me.timezoneField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the card nickname, shortened card number and billing address. Like each
    ''' Retrieve…LIMBMessage class here, it starts with messageId, enforceDate and indicator. These
    ''' three members are repeated in every class rather than inherited, so the serializer sees no
    ''' relationship between the message types, and code that handles them generically has to treat
    ''' each class separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveCardBillingAddressCheckLIMBMessage
        
        ''' <summary>
        ''' Nullable(Of Integer), so an id that is absent or marked nil can be told apart from 0:
        ''' HasValue is False in that case.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Nullable date. An absent or nil element leaves HasValue False instead of falling back to
        ''' Date.MinValue.
        ''' </summary>
        Private enforceDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A plain Boolean with no IsNullable, so a missing element reads as False and the value is
        ''' written out even when it is False.
        ''' </summary>
        Private indicatorField As Boolean
        
        ''' <summary>
        ''' Text fields declared without IsNullable on their properties (nickName, cardShortNumber,
        ''' address1) behave differently from the nil-able ones when they hold Nothing.
        ''' </summary>
        Private nickNameField As String
        
        Private cardShortNumberField As String
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private address3Field As String
        
        Private townField As String
        
        Private countyField As String
        
        Private zipCodeField As String
        
        Private countryField As String
        
        ''' <summary>
        ''' With IsNullable on a Nullable(Of Integer), Nothing is written as an xsi:nil element and
        ''' read back as Nothing. An element that holds a number sets HasValue to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here is written as xsi:nil. A present value goes out as xs:dateTime, with its
        ''' offset following the Date's Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nickName has no IsNullable, so a Nothing value is left out of the output entirely
        ''' instead of being written as nil. When reading, a missing element leaves the property
        ''' Nothing.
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
        ''' Stored as text exactly as received; no masking or formatting is applied in this class.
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
        ''' Like nickName, address1 drops out of the XML when it is Nothing. The address lines after
        ''' it are written as nil instead.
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
        ''' address2 through country use IsNullable:=true. Nothing goes out as xsi:nil, and a nil
        ''' element reads back as Nothing rather than an empty string.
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
        Public Property zipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a chat-name message: the shared messageId, enforceDate and indicator members plus a
    ''' single chatName string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveChatNameChangeLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Defaults to False when the element is missing.
        ''' </summary>
        Private indicatorField As Boolean
        
        Private chatNameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable, so a Nothing chatName is omitted from the XML rather than sent as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chatName() As String
            Get
                Return Me.chatNameField
            End Get
            Set
                Me.chatNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries contact details. All four contact strings are nil-able, so any of them can arrive as
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveContactDetailsCheckLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        Private indicatorField As Boolean
        
        ''' <summary>
        ''' The telephone numbers and email address are kept as raw strings; no format checks are
        ''' made here.
        ''' </summary>
        Private homeTelephoneField As String
        
        Private workTelephoneField As String
        
        Private mobileTelephoneField As String
        
        Private emailAddressField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is written as xsi:nil, and an empty string is written as an empty element; the
        ''' two read back differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property homeTelephone() As String
            Get
                Return Me.homeTelephoneField
            End Get
            Set
                Me.homeTelephoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property workTelephone() As String
            Get
                Return Me.workTelephoneField
            End Get
            Set
                Me.workTelephoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property mobileTelephone() As String
            Get
                Return Me.mobileTelephoneField
            End Get
            Set
                Me.mobileTelephoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Repeats the address members of RetrieveCardBillingAddressCheckLIMBMessage, without nickName
    ''' and cardShortNumber. The two classes are not linked, so editing one shape leaves the other
    ''' unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveAddressCheckLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        Private indicatorField As Boolean
        
        Private address1Field As String
        
        Private address2Field As String
        
        Private address3Field As String
        
        Private townField As String
        
        Private countyField As String
        
        Private zipCodeField As String
        
        Private countryField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' address1 lacks IsNullable, so a Nothing value is omitted from the output, while the
        ''' later address lines are written as nil.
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
        Public Property zipCode() As String
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a birth-date message. Here the date itself is nullable as well as enforceDate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveBirthDateCheckLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        Private indicatorField As Boolean
        
        ''' <summary>
        ''' Nullable(Of Date), so a missing or nil birthDate reads as Nothing rather than
        ''' Date.MinValue.
        ''' </summary>
        Private birthDateField As System.Nullable(Of Date)
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable on a Nullable(Of Date): Nothing goes out as xsi:nil, and a present value is
        ''' written as xs:dateTime with its offset following the value's Kind.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property birthDate() As System.Nullable(Of Date)
            Get
                Return Me.birthDateField
            End Get
            Set
                Me.birthDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only the three members shared by the message classes, with no payload of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrievePasswordChangeLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        Private indicatorField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds a reasonForChange string to the shared message members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrieveTCPrivacyPolicyChangeLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        Private indicatorField As Boolean
        
        Private reasonForChangeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable, so a Nothing reason is left out of the XML rather than marked nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property reasonForChange() As String
            Get
                Return Me.reasonForChangeField
            End Get
            Set
                Me.reasonForChangeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds a free-text message string to the shared message members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class RetrievePersonalLIMBMessage
        
        Private messageIdField As System.Nullable(Of Integer)
        
        Private enforceDateField As System.Nullable(Of Date)
        
        Private indicatorField As Boolean
        
        Private messageField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property enforceDate() As System.Nullable(Of Date)
            Get
                Return Me.enforceDateField
            End Get
            Set
                Me.enforceDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indicator() As Boolean
            Get
                Return Me.indicatorField
            End Get
            Set
                Me.indicatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the output when Nothing, because the attribute has no IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Call-level result details that each APIResponse carries through its header property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class APIResponseHeader
        
        ''' <summary>
        ''' Reading an errorCode name that is not defined in APIErrorEnum makes the whole response
        ''' fail to deserialize with InvalidOperationException.
        ''' </summary>
        Private errorCodeField As APIErrorEnum
        
        ''' <summary>
        ''' Nil-able text that goes with errorCode. It reads back as Nothing when the element is
        ''' marked nil.
        ''' </summary>
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' The session token is only stored here; nothing in these types passes it to a later
        ''' request.
        ''' </summary>
        Private sessionTokenField As String
        
        ''' <summary>
        ''' A value type, so it reads as Date.MinValue if the element is missing. Its offset
        ''' handling follows the Date's Kind, as with the other Date members.
        ''' </summary>
        Private timestampField As Date
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As APIErrorEnum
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property sessionToken() As String
            Get
                Return Me.sessionTokenField
            End Get
            Set
                Me.sessionTokenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' MustInherit, so only subclasses are created. The XmlInclude list tells XmlSerializer which
    ''' derived types may appear where APIResponse is declared, so it can write and read an xsi:type
    ''' attribute naming the subclass. If a new subclass is left out of this list, serializing it
    ''' through an APIResponse-typed member throws InvalidOperationException for an unexpected type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LoginResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveLIMBMessageResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubmitLIMBMessageResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LogoutResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(KeepAliveResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEventsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEventTypesResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSubscriptionInfoResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddPaymentCardResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeletePaymentCardResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepositFromPaymentCardResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdatePaymentCardResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPaymentCardResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WithdrawToPaymentCardResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransferFundsResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SelfExcludeResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConvertCurrencyResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrenciesResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrenciesV2Resp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ViewReferAndEarnResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ViewProfileV2Resp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ViewProfileResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModifyProfileResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetChatNameResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModifyPasswordResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAccountResp)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForgotPasswordResp))>  _
    Public MustInherit Class APIResponse
        
        ''' <summary>
        ''' The single member shared by every response. XmlSerializer writes base-class members
        ''' before derived ones, so header comes first in each response's element sequence.
        ''' </summary>
        Private headerField As APIResponseHeader
        
        ''' <summary>
        ''' IsNullable:=true: a response whose header is marked nil reads back with header =
        ''' Nothing. Code that reads header.errorCode then throws NullReferenceException unless it
        ''' checks for Nothing first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property header() As APIResponseHeader
            Get
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds two levels of error: header.errorCode, of type APIErrorEnum, for the call as a whole,
    ''' and this class's own errorCode for the operation. The outcome is only known from both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SetChatNameResp
        Inherits APIResponse
        
        ''' <summary>
        ''' APIResponse declares no errorCode, so this field does not hide anything. It stands apart
        ''' from header.errorCode, and the two can hold different outcomes.
        ''' </summary>
        Private errorCodeField As SetChatNameErrorEnum
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Written after the inherited header element. An unknown enum name in incoming XML throws
        ''' during deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As SetChatNameErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nil-able detail text. It reads back as Nothing when the element is marked nil, and also
        ''' when the element is absent.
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
    ''' Same shape as SetChatNameResp but with its own error enum. The two are separate classes, so
    ''' changes to one are not shared with the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ModifyPasswordResp
        Inherits APIResponse
        
        ''' <summary>
        ''' Operation-level result that sits beside header.errorCode. Like the other enum members,
        ''' it is written by member name.
        ''' </summary>
        Private errorCodeField As ModifyPasswordErrorEnum
        
        Private minorErrorCodeField As String
        
        ''' <summary>
        ''' Serialized after header. An enum name that is not defined in ModifyPasswordErrorEnum
        ''' makes deserialization throw InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As ModifyPasswordErrorEnum
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true: Nothing is written as xsi:nil, and a nil element reads back as
        ''' Nothing.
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
    
End Namespace

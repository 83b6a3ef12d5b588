' Defines the request messages an XML web service client sends, as plain property bags that
' XmlSerializer turns into SOAP body elements and reads back. APIRequest is the abstract root that
' carries one APIRequestHeader. SetChatNameReq, ModifyPasswordReq and ForgotPasswordReq derive
' from it, so their XML starts with a header element followed by their own fields. LoginReq and
' the Submit...LIMBMessage classes stand alone with no header. No class validates or transforms
' anything: each property stores and returns its backing field. The only rules are the serializer
' attributes, which set element namespaces and decide whether a Nothing value is left out or
' written as an explicit nil element.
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
    ''' Request for setting a chat name. Because it inherits APIRequest, its element holds the
    ''' inherited header first, then password and chatName. It can be passed where an APIRequest is
    ''' declared only because the base class names it in an XmlInclude attribute, which lets
    ''' XmlSerializer write an xsi:type marker for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SetChatNameReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Neither string here has IsNullable, so when either is Nothing the serializer leaves its
        ''' element out entirely rather than writing a nil element. An empty string, by contrast, is
        ''' still written as an empty element.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Stored exactly as assigned: nothing on this side trims the value or checks its length or
        ''' characters before it is sent.
        ''' </summary>
        Private chatNameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                ' Form Unqualified on each element means the child elements are written with no
                ' namespace, while the type itself takes the XmlType namespace. Changing Form
                ' would change the element names on the wire for every property that uses it.
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chatName() As String
            Get
                ' The class-level DebuggerStepThrough attribute makes the debugger step over this
                ' accessor body, so set breakpoints in the calling code to watch the values.
                Return Me.chatNameField
            End Get
            Set
                Me.chatNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ModifyPasswordReq
        Inherits APIRequest
        
        ''' <summary>
        ''' ModifyPasswordReq also derives from APIRequest, so a header travels with it. The current
        ''' password is kept apart from the two new values. All three are elements without
        ''' IsNullable, so a Nothing value drops the element instead of sending nil.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' Nothing in this class compares newPassword with newPasswordRepeat. Both strings are
        ''' serialized as given, so this type does not enforce that they match.
        ''' </summary>
        Private newPasswordField As String
        
        ''' <summary>
        ''' Because the class is marked Serializable, runtime serializers that copy private fields
        ''' include these password strings too, separately from the XML attributes.
        ''' </summary>
        Private newPasswordRepeatField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property newPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property newPasswordRepeat() As String
            Get
                Return Me.newPasswordRepeatField
            End Get
            Set
                Me.newPasswordRepeatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class ForgotPasswordReq
        Inherits APIRequest
        
        ''' <summary>
        ''' ForgotPasswordReq mixes two null policies. username, emailAddress and countryOfResidence
        ''' are omitted when Nothing. The two answers and the two new-password values have
        ''' IsNullable:=true and are written as elements marked xsi:nil when Nothing. Example: with
        ''' only username set and header left Nothing, the output is a nil header, then username,
        ''' then four nil elements.
        ''' </summary>
        Private usernameField As String
        
        Private emailAddressField As String
        
        Private countryOfResidenceField As String
        
        ''' <summary>
        ''' The answer fields treat Nothing and an empty string differently: Nothing becomes a nil
        ''' element, while an empty string becomes an empty element with no nil marker. Each comes
        ''' back from deserialization in the same form it was sent.
        ''' </summary>
        Private forgottenPasswordAnswer1Field As String
        
        Private forgottenPasswordAnswer2Field As String
        
        ''' <summary>
        ''' Same name as ModifyPasswordReq.newPassword but a different null policy: here Nothing is
        ''' still sent, as a nil element, rather than dropped. Code shared between the two classes
        ''' should not assume their XML is the same.
        ''' </summary>
        Private newPasswordField As String
        
        Private newPasswordRepeatField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property countryOfResidence() As String
            Get
                ' countryOfResidence is free text as far as this class goes; no code or list check
                ' is applied before serialization.
                Return Me.countryOfResidenceField
            End Get
            Set
                Me.countryOfResidenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property forgottenPasswordAnswer1() As String
            Get
                Return Me.forgottenPasswordAnswer1Field
            End Get
            Set
                Me.forgottenPasswordAnswer1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property forgottenPasswordAnswer2() As String
            Get
                Return Me.forgottenPasswordAnswer2Field
            End Get
            Set
                Me.forgottenPasswordAnswer2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newPasswordRepeat() As String
            Get
                Return Me.newPasswordRepeatField
            End Get
            Set
                Me.newPasswordRepeatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class APIRequestHeader
        
        ''' <summary>
        ''' APIRequestHeader is the object that each APIRequest subclass carries in its header
        ''' property. clientStamp is a Long value type, so it is always written, even if never set,
        ''' in which case it is sent as 0. It therefore cannot express that no stamp was given.
        ''' </summary>
        Private clientStampField As Long
        
        ''' <summary>
        ''' sessionToken has IsNullable:=true, so a header built without a token still sends a
        ''' sessionToken element, marked nil, instead of leaving it out.
        ''' </summary>
        Private sessionTokenField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property clientStamp() As Long
            Get
                Return Me.clientStampField
            End Get
            Set
                ' No range check is made: any Long, negatives included, is accepted and written as
                ' a number.
                Me.clientStampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property sessionToken() As String
            Get
                Return Me.sessionTokenField
            End Get
            Set
                Me.sessionTokenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SetChatNameReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPaymentCardReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModifyPasswordReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RetrieveLIMBMessageReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubmitLIMBMessageReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LogoutReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(KeepAliveReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEventsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetEventTypesReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSubscriptionInfoReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepositFromPaymentCardReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddPaymentCardReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DeletePaymentCardReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdatePaymentCardReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WithdrawToPaymentCardReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransferFundsReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SelfExcludeReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConvertCurrencyReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrenciesReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCurrenciesV2Req)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ViewReferAndEarnReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ViewProfileReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ViewProfileV2Req)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ModifyProfileReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateAccountReq)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ForgotPasswordReq))>  _
    Public MustInherit Class APIRequest
        
        ''' <summary>
        ''' APIRequest is MustInherit, so only its subclasses are ever created. Its XmlInclude list
        ''' tells XmlSerializer which concrete types may appear where an APIRequest is declared.
        ''' Serializing a subclass left off that list throws an InvalidOperationException saying the
        ''' type was not expected. This header is written before each subclass's own elements.
        ''' </summary>
        Private headerField As APIRequestHeader
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property header() As APIRequestHeader
            Get
                ' A Nothing header is written as a nil header element because of IsNullable:=true.
                ' Reading that XML back leaves this property Nothing, so code that reads
                ' header.sessionToken must check header for Nothing first.
                Return Me.headerField
            End Get
            Set
                ' The setter stores the reference, not a copy. Changing the APIRequestHeader
                ' object after assigning it changes what this request serializes, and one header
                ' assigned to several requests is shared by all of them.
                Me.headerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class LoginReq
        
        ''' <summary>
        ''' LoginReq does not inherit APIRequest, so it has no header and no session token. It is
        ''' also missing from the base class's XmlInclude list, so it cannot stand in for an
        ''' APIRequest. Its string members are left out when Nothing.
        ''' </summary>
        Private ipAddressField As String
        
        ''' <summary>
        ''' locationId, productId and vendorSoftwareId are Integer value types, so each is always
        ''' serialized. A request built without setting them sends 0 for each, which cannot be told
        ''' apart from a deliberate 0.
        ''' </summary>
        Private locationIdField As Integer
        
        Private passwordField As String
        
        Private productIdField As Integer
        
        Private usernameField As String
        
        Private vendorSoftwareIdField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ipAddress() As String
            Get
                Return Me.ipAddressField
            End Get
            Set
                ' ipAddress is kept as a plain string with no parsing or format check, so IPv4
                ' text, IPv6 text or an empty string are all sent as given.
                Me.ipAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property locationId() As Integer
            Get
                Return Me.locationIdField
            End Get
            Set
                Me.locationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property productId() As Integer
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vendorSoftwareId() As Integer
            Get
                Return Me.vendorSoftwareIdField
            End Get
            Set
                Me.vendorSoftwareIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitPersonalLIMBMessage
        
        ''' <summary>
        ''' SubmitPersonalLIMBMessage holds one reply to the message named by messageId. A
        ''' Nullable(Of Integer) with IsNullable:=true never drops the element: a value writes the
        ''' number, and Nothing writes a nil element. Example: messageId = 42 gives an element
        ''' containing 42, while messageId = Nothing gives an empty element marked xsi:nil.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' acknowledgment is a free string; no set of allowed values is checked here.
        ''' </summary>
        Private acknowledgmentField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property acknowledgment() As String
            Get
                Return Me.acknowledgmentField
            End Get
            Set
                Me.acknowledgmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitBirthDateCheckLIMBMessage
        
        ''' <summary>
        ''' SubmitBirthDateCheckLIMBMessage stands alone like the other message classes here. None
        ''' of them inherits APIRequest, so none carries a header.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' detailsCorrect is typed as String rather than Boolean, so any text the caller assigns is
        ''' sent verbatim. The serializer does not convert it to or from true and false.
        ''' </summary>
        Private detailsCorrectField As String
        
        ''' <summary>
        ''' correctBirthDate is a nullable Date written as an xs:dateTime value. The time of day and
        ''' the Date's Kind both change the text written, so two Dates for the same day can
        ''' serialize differently. Nothing produces a nil element.
        ''' </summary>
        Private correctBirthDateField As System.Nullable(Of Date)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property detailsCorrect() As String
            Get
                Return Me.detailsCorrectField
            End Get
            Set
                Me.detailsCorrectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property correctBirthDate() As System.Nullable(Of Date)
            Get
                Return Me.correctBirthDateField
            End Get
            Set
                Me.correctBirthDateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitPasswordChangeLIMBMessage
        
        ''' <summary>
        ''' SubmitPasswordChangeLIMBMessage sends its new password pair with IsNullable:=true.
        ''' Unlike ModifyPasswordReq, a Nothing value here still produces a nil element, and this
        ''' class does not check that the two values are equal.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        Private newPasswordField As String
        
        Private newPasswordRepeatField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newPassword() As String
            Get
                Return Me.newPasswordField
            End Get
            Set
                Me.newPasswordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newPasswordRepeat() As String
            Get
                Return Me.newPasswordRepeatField
            End Get
            Set
                Me.newPasswordRepeatField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitContactDetailsCheckLIMBMessage
        
        ''' <summary>
        ''' SubmitContactDetailsCheckLIMBMessage pairs the detailsCorrect string with four
        ''' replacement contact values. Each member has IsNullable:=true, so an instance with
        ''' nothing set still serializes all six elements, each marked nil.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        Private detailsCorrectField As String
        
        ''' <summary>
        ''' Telephone numbers are strings, not numbers, so leading zeros and punctuation such as a
        ''' plus sign are kept exactly as entered.
        ''' </summary>
        Private newHomeTelephoneField As String
        
        Private newWorkTelephoneField As String
        
        Private newMobileTelephoneField As String
        
        ''' <summary>
        ''' newEmailAddress gets no format check in this class.
        ''' </summary>
        Private newEmailAddressField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property detailsCorrect() As String
            Get
                Return Me.detailsCorrectField
            End Get
            Set
                Me.detailsCorrectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newHomeTelephone() As String
            Get
                Return Me.newHomeTelephoneField
            End Get
            Set
                Me.newHomeTelephoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newWorkTelephone() As String
            Get
                Return Me.newWorkTelephoneField
            End Get
            Set
                Me.newWorkTelephoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newMobileTelephone() As String
            Get
                Return Me.newMobileTelephoneField
            End Get
            Set
                Me.newMobileTelephoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newEmailAddress() As String
            Get
                Return Me.newEmailAddressField
            End Get
            Set
                Me.newEmailAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitAddressCheckLIMBMessage
        
        ''' <summary>
        ''' SubmitAddressCheckLIMBMessage has the same messageId and detailsCorrect pair as the
        ''' other check messages, followed by seven address parts. All nine have IsNullable:=true,
        ''' so unset parts appear as nil elements rather than being left out.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        Private detailsCorrectField As String
        
        ''' <summary>
        ''' The three address lines are separate strings. Nothing here moves later lines up when an
        ''' earlier one is empty.
        ''' </summary>
        Private newAddress1Field As String
        
        Private newAddress2Field As String
        
        Private newAddress3Field As String
        
        Private newTownField As String
        
        Private newCountyField As String
        
        ''' <summary>
        ''' newZipCode stays a string, so formats with letters, spaces or leading zeros pass through
        ''' unchanged.
        ''' </summary>
        Private newZipCodeField As String
        
        ''' <summary>
        ''' newCountry is free text; no country list is checked.
        ''' </summary>
        Private newCountryField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property detailsCorrect() As String
            Get
                Return Me.detailsCorrectField
            End Get
            Set
                Me.detailsCorrectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newAddress1() As String
            Get
                Return Me.newAddress1Field
            End Get
            Set
                Me.newAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newAddress2() As String
            Get
                Return Me.newAddress2Field
            End Get
            Set
                Me.newAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newAddress3() As String
            Get
                Return Me.newAddress3Field
            End Get
            Set
                Me.newAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newTown() As String
            Get
                Return Me.newTownField
            End Get
            Set
                Me.newTownField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newCounty() As String
            Get
                Return Me.newCountyField
            End Get
            Set
                Me.newCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newZipCode() As String
            Get
                Return Me.newZipCodeField
            End Get
            Set
                Me.newZipCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newCountry() As String
            Get
                Return Me.newCountryField
            End Get
            Set
                Me.newCountryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitCardBillingAddressCheckLIMBMessage
        
        ''' <summary>
        ''' SubmitCardBillingAddressCheckLIMBMessage repeats the address layout of
        ''' SubmitAddressCheckLIMBMessage and adds a nickName. The two classes share no base type,
        ''' so a change to an address property in one must be copied to the other by hand.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        Private detailsCorrectField As String
        
        ''' <summary>
        ''' nickName is the one member of this class without IsNullable. When Nothing it is left out
        ''' of the XML, while every other member here is sent as a nil element. Example: an instance
        ''' with only messageId = 7 set writes messageId 7, a nil detailsCorrect, no nickName, then
        ''' seven nil address elements.
        ''' </summary>
        Private nickNameField As String
        
        Private newAddress1Field As String
        
        Private newAddress2Field As String
        
        Private newAddress3Field As String
        
        Private newTownField As String
        
        Private newCountyField As String
        
        Private newZipCodeField As String
        
        Private newCountryField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property detailsCorrect() As String
            Get
                Return Me.detailsCorrectField
            End Get
            Set
                Me.detailsCorrectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nickName() As String
            Get
                Return Me.nickNameField
            End Get
            Set
                Me.nickNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newAddress1() As String
            Get
                Return Me.newAddress1Field
            End Get
            Set
                Me.newAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newAddress2() As String
            Get
                Return Me.newAddress2Field
            End Get
            Set
                Me.newAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newAddress3() As String
            Get
                Return Me.newAddress3Field
            End Get
            Set
                Me.newAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newTown() As String
            Get
                Return Me.newTownField
            End Get
            Set
                Me.newTownField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newCounty() As String
            Get
                Return Me.newCountyField
            End Get
            Set
                Me.newCountyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newZipCode() As String
            Get
                Return Me.newZipCodeField
            End Get
            Set
                Me.newZipCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newCountry() As String
            Get
                Return Me.newCountryField
            End Get
            Set
                Me.newCountryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitChatNameChangeLIMBMessage
        
        ''' <summary>
        ''' SubmitChatNameChangeLIMBMessage carries only the message id and the new chat name.
        ''' Unlike SetChatNameReq, it has no password and no header, and a Nothing chat name is sent
        ''' as nil instead of being left out.
        ''' </summary>
        Private messageIdField As System.Nullable(Of Integer)
        
        Private newChatNameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageId() As System.Nullable(Of Integer)
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property newChatName() As String
            Get
                Return Me.newChatNameField
            End Get
            Set
                Me.newChatNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.betfair.com/publicapi/types/global/v3/")>  _
    Public Class SubmitTCPrivacyPolicyChangeLIMBMessage
        
        ''' <summary>
        ''' SubmitTCPrivacyPolicyChangeLIMBMessage has no messageId, unlike the other message
        ''' classes. The field is an enum value type, so it is always serialized; if never assigned
        ''' it holds the enum's zero value, and the serializer writes a member name, not a number. A
        ''' numeric value cast into the enum with no matching member makes serialization throw.
        ''' </summary>
        Private tCPrivacyPolicyChangeAcceptanceField As PrivacyPolicyChangeResponseEnum
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tCPrivacyPolicyChangeAcceptance() As PrivacyPolicyChangeResponseEnum
            Get
                Return Me.tCPrivacyPolicyChangeAcceptanceField
            End Get
            Set
                Me.tCPrivacyPolicyChangeAcceptanceField = value
            End Set
        End Property
    End Class
    
End Namespace

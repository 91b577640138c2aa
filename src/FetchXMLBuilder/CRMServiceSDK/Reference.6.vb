' Defines plain data classes that the .NET XmlSerializer maps to and from SOAP message elements in
' the web service's schema namespace. There are three kinds: five wrappers that pair the inherited
' [Property] members with one typed value, several business records derived from BusinessEntity,
' and two state holders that carry an enum as element text with a display label as an attribute.
' Every member is a private backing field behind a public property whose getter returns the field
' and whose setter stores the incoming value with no check, so whatever a caller or the
' deserializer assigns is exactly what gets written. When reading a response, the serializer
' creates each object with its parameterless constructor and calls setters as elements arrive;
' when writing a request, it calls getters to emit elements. The classes share no state between
' instances and need no particular order of calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' The attributes on this class and on each class below do four things. They allow binary
    ''' serialization, make the debugger's Step Into pass over the accessors, and open the class in
    ''' code view rather than on a designer surface. They also place the XML type in the service's
    ''' schema namespace. Removing that namespace would make the serializer read and write the
    ''' elements in the empty namespace, so messages would no longer match the service's schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmMoneyProperty
        Inherits [Property]
        
        ''' <summary>
        ''' Backing store for Value, left at the default of CrmMoney until the setter or the
        ''' deserializer assigns it. No other member of this class reads or writes it.
        ''' </summary>
        Private valueField As CrmMoney
        
        '''<remarks/>
        Public Property Value() As CrmMoney
            Get
                ' Returns the stored field as is. The serializer calls this getter when writing
                ' the message, so the last value assigned is what goes on the wire, with no
                ' conversion or defaulting here.
                Return Me.valueField
            End Get
            Set
                ' Inside a Set block with no declared parameter, value is the implicit setter
                ' parameter, and it shadows the property Value because VB names are
                ' case-insensitive. That is why this line stores the incoming argument instead of
                ' calling the property again. If the Set block is given an explicit parameter with
                ' a different name, this line must use that name.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmFloatProperty
        Inherits [Property]
        
        ''' <summary>
        ''' Same shape as CrmMoneyProperty but typed to CrmFloat. Because the field is typed, the
        ''' serializer reads its element directly as CrmFloat; a field typed Object would need an
        ''' xsi:type attribute in the XML, or it would come back as raw XML nodes.
        ''' </summary>
        Private valueField As CrmFloat
        
        '''<remarks/>
        Public Property Value() As CrmFloat
            Get
                ' Getter with no side effects, so reading Value repeatedly returns the same stored
                ' value until the setter or the deserializer replaces it.
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmDecimalProperty
        Inherits [Property]
        
        ''' <summary>
        ''' Holds a CrmDecimal. Like every wrapper in this file, the setter accepts any value with
        ''' no range, scale or sign check, so rules about decimal size have to be kept by the code
        ''' that fills it.
        ''' </summary>
        Private valueField As CrmDecimal
        
        '''<remarks/>
        Public Property Value() As CrmDecimal
            Get
                Return Me.valueField
            End Get
            Set
                ' Plain assignment through the implicit value parameter, exactly as in
                ' CrmMoneyProperty. Assigning Nothing is allowed and simply replaces the stored
                ' value.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmDateTimeProperty
        Inherits [Property]
        
        ''' <summary>
        ''' Holds a CrmDateTime. The wrapper does not convert between time zones or formats; it
        ''' stores and returns the same value the caller or deserializer supplied.
        ''' </summary>
        Private valueField As CrmDateTime
        
        '''<remarks/>
        Public Property Value() As CrmDateTime
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmBooleanProperty
        Inherits [Property]
        
        ''' <summary>
        ''' Holds a CrmBoolean rather than a VB Boolean. A Boolean field would always be written
        ''' because it is a value type, whereas this typed field leaves presence up to CrmBoolean
        ''' and its serialization.
        ''' </summary>
        Private valueField As CrmBoolean
        
        '''<remarks/>
        Public Property Value() As CrmBoolean
            Get
                Return Me.valueField
            End Get
            Set
                ' Setter with no validation, matching the other four wrappers. Assigning does not
                ' touch the members inherited from [Property].
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class displaystring
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Record for one display string entry, derived from BusinessEntity so it can be passed
        ''' wherever that base type is accepted. Its members are all independent: no code here ties
        ''' customdisplaystring to publisheddisplaystring, so setting one never changes the other.
        ''' </summary>
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        ''' <summary>
        ''' A plain String with no wrapper. If it is left as Nothing, the serializer omits the
        ''' customcomment element entirely, while an empty string still produces an empty element,
        ''' so the two cases look different on the wire.
        ''' </summary>
        Private customcommentField As String
        
        Private customdisplaystringField As String
        
        ''' <summary>
        ''' Typed Key, whereas the references to other records in this class, such as createdby and
        ''' organizationid, use Lookup. They are different types, and one cannot be assigned in
        ''' place of the other.
        ''' </summary>
        Private displaystringidField As Key
        
        Private displaystringkeyField As String
        
        Private formatparametersField As CrmNumber
        
        Private languagecodeField As Picklist
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private organizationidField As Lookup
        
        ''' <summary>
        ''' Another independent String. Publishing is not modelled in this class, so copying
        ''' customdisplaystring into this field, if wanted, has to be done by the caller.
        ''' </summary>
        Private publisheddisplaystringField As String
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                ' Getters in the record classes return the stored field with no lazy creation.
                ' Reading a property that was never set gives the type's default, so callers must
                ' check for Nothing before using members of the result.
                Return Me.createdbyField
            End Get
            Set
                ' No XmlElement attribute is applied here, so the serializer uses the property
                ' name as the element name. This is why the names are lower case: renaming
                ' createdby to CreatedBy would change the element to CreatedBy, and the service
                ' would no longer match it.
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customcomment() As String
            Get
                Return Me.customcommentField
            End Get
            Set
                Me.customcommentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customdisplaystring() As String
            Get
                Return Me.customdisplaystringField
            End Get
            Set
                Me.customdisplaystringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property displaystringid() As Key
            Get
                Return Me.displaystringidField
            End Get
            Set
                Me.displaystringidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property displaystringkey() As String
            Get
                Return Me.displaystringkeyField
            End Get
            Set
                Me.displaystringkeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property formatparameters() As CrmNumber
            Get
                Return Me.formatparametersField
            End Get
            Set
                Me.formatparametersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property languagecode() As Picklist
            Get
                Return Me.languagecodeField
            End Get
            Set
                Me.languagecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property publisheddisplaystring() As String
            Get
                Return Me.publisheddisplaystringField
            End Get
            Set
                Me.publisheddisplaystringField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class discounttype
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Record for a discount type. It holds statecode, a DiscountTypeStateInfo carrying the
        ''' state enum and its display label, next to statuscode, a Status. Nothing in the class
        ''' keeps the two consistent, so a caller who changes one is responsible for the other.
        ''' </summary>
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        Private discounttypeidField As Key
        
        ''' <summary>
        ''' Same name and type as isamounttype on discount below. The two classes keep separate
        ''' fields, and nothing here copies the flag from a discounttype to the discount records
        ''' that refer to it.
        ''' </summary>
        Private isamounttypeField As CrmBoolean
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Plain String name. As with every String member here, Nothing omits the element and an
        ''' empty string sends an empty one.
        ''' </summary>
        Private nameField As String
        
        Private organizationidField As Lookup
        
        ''' <summary>
        ''' Wrapped in DiscountTypeStateInfo instead of holding the enum directly, so the element
        ''' can carry the formattedvalue attribute next to the enum text. A bare enum member could
        ''' only be written as element text with no attribute.
        ''' </summary>
        Private statecodeField As DiscountTypeStateInfo
        
        Private statuscodeField As Status
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discounttypeid() As Key
            Get
                Return Me.discounttypeidField
            End Get
            Set
                Me.discounttypeidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isamounttype() As CrmBoolean
            Get
                Return Me.isamounttypeField
            End Get
            Set
                Me.isamounttypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statecode() As DiscountTypeStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                ' Stores the whole state holder instance. Setting only statecode.Value on an
                ' existing holder changes the same instance that this property returns.
                Me.statecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DiscountTypeStateInfo
        
        ''' <summary>
        ''' Holds a state as XML simple content: the enum in Value becomes the element's text, and
        ''' formattedvalue becomes an attribute on that same element. For example, with Value set to
        ''' an enum member M and formattedvalue set to "Shown", the element is written as statecode
        ''' with formattedvalue="Shown" and text equal to M's serialized name. This class has no
        ''' base type; it is used only as the type of statecode on discounttype.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' An enum, so unlike most fields in this file it can never be Nothing. A new instance
        ''' holds the enum's zero value, and the serializer always writes it. Leaving Value unset
        ''' therefore sends whatever zero maps to rather than omitting the state, and the write
        ''' fails if zero matches no member of the enum.
        ''' </summary>
        Private valueField As DiscountTypeState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                ' formattedvalue is a String attribute. When it is Nothing, the serializer leaves
                ' the attribute off. On read it receives whatever label the response carried, and
                ' nothing here checks that label against Value.
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As DiscountTypeState
            Get
                ' Because Value is marked XmlText and is not a string, the class must not gain any
                ' member that serializes as a child element. The serializer rejects a type that
                ' mixes element members with non-string text content.
                Return Me.valueField
            End Get
            Set
                ' Replaces the enum value without touching formattedvalue, so after a change the
                ' label may still describe the previous state until the caller updates it too.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class discount
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Record for one discount line. It holds amount (CrmMoney) and percentage (CrmDecimal)
        ''' alongside isamounttype, but the class does not choose between them or clear one when the
        ''' other is set. lowquantity and highquantity are stored with no check that low stays at or
        ''' below high; for example, lowquantity 10 with highquantity 5 is accepted unchanged.
        ''' </summary>
        Private amountField As CrmMoney
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private discountidField As Key
        
        ''' <summary>
        ''' Links this discount to its discount type by Lookup. Nothing here checks that the
        ''' referenced discounttype's isamounttype agrees with this record's own isamounttype.
        ''' </summary>
        Private discounttypeidField As Lookup
        
        Private highquantityField As CrmDecimal
        
        Private isamounttypeField As CrmBoolean
        
        Private lowquantityField As CrmDecimal
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Typed UniqueIdentifier, unlike the Lookup used for organizationid on discounttype and
        ''' displaystring. The property names match but the types differ, so code that copies
        ''' organizationid between these entities has to convert rather than assign directly.
        ''' </summary>
        Private organizationidField As UniqueIdentifier
        
        Private percentageField As CrmDecimal
        
        ''' <summary>
        ''' discount has a statuscode but, unlike discounttype, no statecode member. Any state
        ''' element a response includes for it has no property to land in, and the serializer skips
        ''' unknown elements by default.
        ''' </summary>
        Private statuscodeField As Status
        
        '''<remarks/>
        Public Property amount() As CrmMoney
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountid() As Key
            Get
                Return Me.discountidField
            End Get
            Set
                Me.discountidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discounttypeid() As Lookup
            Get
                Return Me.discounttypeidField
            End Get
            Set
                Me.discounttypeidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property highquantity() As CrmDecimal
            Get
                Return Me.highquantityField
            End Get
            Set
                ' Stores highquantity with no comparison against lowquantity, so the order in
                ' which the two are set does not matter to this class.
                Me.highquantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isamounttype() As CrmBoolean
            Get
                Return Me.isamounttypeField
            End Get
            Set
                Me.isamounttypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lowquantity() As CrmDecimal
            Get
                Return Me.lowquantityField
            End Get
            Set
                Me.lowquantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property organizationid() As UniqueIdentifier
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property percentage() As CrmDecimal
            Get
                Return Me.percentageField
            End Get
            Set
                ' Stores percentage independently of amount. Setting one never zeroes or
                ' recomputes the other; for example, amount 5 and percentage 10 can both be
                ' present at once.
                Me.percentageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class customerrelationship
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Record linking two customers. customerid and partnerid both use Customer, and each side
        ''' has its own role Lookup and free-text role description. converserelationshipid is one
        ''' more Lookup, which the class does not create, check or keep in step with any other
        ''' record. Swapping the customer and partner sides means setting all six side-specific
        ''' members yourself.
        ''' </summary>
        Private converserelationshipidField As Lookup
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private customeridField As Customer
        
        Private customerrelationshipidField As Key
        
        Private customerroledescriptionField As String
        
        Private customerroleidField As Lookup
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Typed Owner rather than Lookup. ownerid and owningbusinessunit are stored independently,
        ''' so changing ownerid does not update owningbusinessunit.
        ''' </summary>
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private partneridField As Customer
        
        ''' <summary>
        ''' Free text kept separately from partnerroleid. Setting the role Lookup does not fill in
        ''' this description, and the reverse is also true.
        ''' </summary>
        Private partnerroledescriptionField As String
        
        Private partnerroleidField As Lookup
        
        '''<remarks/>
        Public Property converserelationshipid() As Lookup
            Get
                Return Me.converserelationshipidField
            End Get
            Set
                Me.converserelationshipidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerid() As Customer
            Get
                Return Me.customeridField
            End Get
            Set
                ' Stores the Customer instance as given, with no check that it differs from
                ' partnerid. A record whose two sides name the same customer is accepted here.
                Me.customeridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerrelationshipid() As Key
            Get
                Return Me.customerrelationshipidField
            End Get
            Set
                Me.customerrelationshipidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerroledescription() As String
            Get
                Return Me.customerroledescriptionField
            End Get
            Set
                Me.customerroledescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerroleid() As Lookup
            Get
                Return Me.customerroleidField
            End Get
            Set
                Me.customerroleidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property partnerid() As Customer
            Get
                Return Me.partneridField
            End Get
            Set
                Me.partneridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property partnerroledescription() As String
            Get
                Return Me.partnerroledescriptionField
            End Get
            Set
                Me.partnerroledescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property partnerroleid() As Lookup
            Get
                Return Me.partnerroleidField
            End Get
            Set
                Me.partnerroleidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class customeropportunityrole
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Record tying a customer to an opportunity under a role. The opportunity is held by
        ''' Lookup, and copies of its state and status sit beside it as numbers. This class never
        ''' fills those copies from the opportunity, so they hold only what the caller or the
        ''' response supplied.
        ''' </summary>
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private customeridField As Customer
        
        Private customeropportunityroleidField As Key
        
        Private descriptionField As String
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private opportunityidField As Lookup
        
        Private opportunityroleidField As Lookup
        
        ''' <summary>
        ''' Held as a CrmNumber, not as a state holder like DiscountTypeStateInfo. It therefore
        ''' carries a bare number with no formattedvalue label, and nothing here relates it to any
        ''' enum.
        ''' </summary>
        Private opportunitystatecodeField As CrmNumber
        
        ''' <summary>
        ''' Like opportunitystatecode, a bare CrmNumber. The two numbers are set separately, and the
        ''' class does not check that the status fits the state.
        ''' </summary>
        Private opportunitystatuscodeField As CrmNumber
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerid() As Customer
            Get
                Return Me.customeridField
            End Get
            Set
                Me.customeridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customeropportunityroleid() As Key
            Get
                Return Me.customeropportunityroleidField
            End Get
            Set
                Me.customeropportunityroleidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                ' Getter for the description String, which is Nothing until assigned; callers
                ' should not assume an empty string.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunityid() As Lookup
            Get
                Return Me.opportunityidField
            End Get
            Set
                Me.opportunityidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunityroleid() As Lookup
            Get
                Return Me.opportunityroleidField
            End Get
            Set
                Me.opportunityroleidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunitystatecode() As CrmNumber
            Get
                Return Me.opportunitystatecodeField
            End Get
            Set
                Me.opportunitystatecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunitystatuscode() As CrmNumber
            Get
                Return Me.opportunitystatuscodeField
            End Get
            Set
                Me.opportunitystatuscodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class customeraddress
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Address record made of independent fields: a number and type, street lines, locality,
        ''' coordinates, phones, shipping codes and ownership references. The class builds no
        ''' formatted address and checks no combination of fields, so any subset may be set and the
        ''' rest are left at their defaults.
        ''' </summary>
        Private addressnumberField As CrmNumber
        
        Private addresstypecodeField As Picklist
        
        Private cityField As String
        
        Private countryField As String
        
        Private countyField As String
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private customeraddressidField As Key
        
        Private faxField As String
        
        Private freighttermscodeField As Picklist
        
        ''' <summary>
        ''' latitude and longitude are separate CrmFloat values with no range check in the class. A
        ''' latitude of 200 is stored as given, and setting one does not require setting the other.
        ''' </summary>
        Private latitudeField As CrmFloat
        
        ''' <summary>
        ''' Three street lines kept as separate strings. The class does not join, trim or shift
        ''' them, so clearing line1 leaves line2 and line3 where they were.
        ''' </summary>
        Private line1Field As String
        
        Private line2Field As String
        
        Private line3Field As String
        
        Private longitudeField As CrmFloat
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private nameField As String
        
        ''' <summary>
        ''' Set separately from parentid, and nothing here checks that the two agree. Because the
        ''' type is EntityNameReference, this field is not interchangeable with the Lookup members.
        ''' </summary>
        Private objecttypecodeField As EntityNameReference
        
        Private owningbusinessunitField As Lookup
        
        ''' <summary>
        ''' Typed Lookup here, whereas contractdetail types its owninguser and owningbusinessunit as
        ''' UniqueIdentifier. Code shared between the two records cannot assign one to the other
        ''' directly.
        ''' </summary>
        Private owninguserField As Lookup
        
        Private parentidField As Lookup
        
        Private postalcodeField As String
        
        Private postofficeboxField As String
        
        Private primarycontactnameField As String
        
        Private shippingmethodcodeField As Picklist
        
        Private stateorprovinceField As String
        
        Private telephone1Field As String
        
        Private telephone2Field As String
        
        Private telephone3Field As String
        
        Private upszoneField As String
        
        ''' <summary>
        ''' Held as a CrmNumber with no unit or range enforced by the class. The value is stored and
        ''' returned exactly as supplied.
        ''' </summary>
        Private utcoffsetField As CrmNumber
        
        '''<remarks/>
        Public Property addressnumber() As CrmNumber
            Get
                Return Me.addressnumberField
            End Get
            Set
                Me.addressnumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addresstypecode() As Picklist
            Get
                Return Me.addresstypecodeField
            End Get
            Set
                Me.addresstypecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property city() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property county() As String
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customeraddressid() As Key
            Get
                Return Me.customeraddressidField
            End Get
            Set
                Me.customeraddressidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property freighttermscode() As Picklist
            Get
                Return Me.freighttermscodeField
            End Get
            Set
                ' Picklist stored as given. Because each code field is separate, freighttermscode
                ' and shippingmethodcode can be set in any order or left unset independently.
                Me.freighttermscodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property latitude() As CrmFloat
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line1() As String
            Get
                Return Me.line1Field
            End Get
            Set
                Me.line1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line2() As String
            Get
                Return Me.line2Field
            End Get
            Set
                Me.line2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line3() As String
            Get
                Return Me.line3Field
            End Get
            Set
                Me.line3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property longitude() As CrmFloat
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property objecttypecode() As EntityNameReference
            Get
                Return Me.objecttypecodeField
            End Get
            Set
                Me.objecttypecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owninguser() As Lookup
            Get
                Return Me.owninguserField
            End Get
            Set
                Me.owninguserField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parentid() As Lookup
            Get
                Return Me.parentidField
            End Get
            Set
                Me.parentidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postalcode() As String
            Get
                Return Me.postalcodeField
            End Get
            Set
                Me.postalcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postofficebox() As String
            Get
                Return Me.postofficeboxField
            End Get
            Set
                Me.postofficeboxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property primarycontactname() As String
            Get
                Return Me.primarycontactnameField
            End Get
            Set
                Me.primarycontactnameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingmethodcode() As Picklist
            Get
                Return Me.shippingmethodcodeField
            End Get
            Set
                Me.shippingmethodcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property stateorprovince() As String
            Get
                Return Me.stateorprovinceField
            End Get
            Set
                Me.stateorprovinceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property telephone1() As String
            Get
                Return Me.telephone1Field
            End Get
            Set
                Me.telephone1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property telephone2() As String
            Get
                Return Me.telephone2Field
            End Get
            Set
                Me.telephone2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property telephone3() As String
            Get
                Return Me.telephone3Field
            End Get
            Set
                Me.telephone3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property upszone() As String
            Get
                Return Me.upszoneField
            End Get
            Set
                Me.upszoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property utcoffset() As CrmNumber
            Get
                Return Me.utcoffsetField
            End Get
            Set
                Me.utcoffsetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class contracttemplate
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Template record for contracts, holding codes for allotment type, billing frequency and
        ''' service level next to descriptive strings. Nothing in this class copies its values into
        ''' contractdetail or any other record.
        ''' </summary>
        Private abbreviationField As String
        
        Private allotmenttypecodeField As Picklist
        
        Private billingfrequencycodeField As Picklist
        
        Private contractservicelevelcodeField As Picklist
        
        Private contracttemplateidField As Key
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Kept as an opaque String that the class neither parses nor validates. contractdetail has
        ''' its own effectivitycalendar string, which is not filled from the template here.
        ''' </summary>
        Private effectivitycalendarField As String
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private nameField As String
        
        Private organizationidField As Lookup
        
        ''' <summary>
        ''' A flag stored independently. No member here converts discounts between amount and
        ''' percentage based on it.
        ''' </summary>
        Private usediscountaspercentageField As CrmBoolean
        
        '''<remarks/>
        Public Property abbreviation() As String
            Get
                Return Me.abbreviationField
            End Get
            Set
                Me.abbreviationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allotmenttypecode() As Picklist
            Get
                Return Me.allotmenttypecodeField
            End Get
            Set
                Me.allotmenttypecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingfrequencycode() As Picklist
            Get
                Return Me.billingfrequencycodeField
            End Get
            Set
                Me.billingfrequencycodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractservicelevelcode() As Picklist
            Get
                Return Me.contractservicelevelcodeField
            End Get
            Set
                Me.contractservicelevelcodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contracttemplateid() As Key
            Get
                Return Me.contracttemplateidField
            End Get
            Set
                ' Stores the template's own Key. As elsewhere, Key and Lookup are different types,
                ' so a template's id cannot be assigned directly to a Lookup property on another
                ' record.
                Me.contracttemplateidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectivitycalendar() As String
            Get
                Return Me.effectivitycalendarField
            End Get
            Set
                Me.effectivitycalendarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usediscountaspercentage() As CrmBoolean
            Get
                Return Me.usediscountaspercentageField
            End Get
            Set
                Me.usediscountaspercentageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class contractdetail
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Line record under a contract. It holds the money fields price, rate, discount and net,
        ''' and the counters initialquantity, totalallotments, allotmentsused and
        ''' allotmentsremaining, but none of these is derived from another in this class. For
        ''' example, setting price to 100 and discount to 10 leaves net at whatever was last
        ''' assigned rather than 90, and allotmentsremaining is not recomputed when allotmentsused
        ''' changes.
        ''' </summary>
        Private activeonField As CrmDateTime
        
        Private allotmentsremainingField As CrmNumber
        
        Private allotmentsusedField As CrmNumber
        
        Private contractdetailidField As Key
        
        Private contractidField As Lookup
        
        ''' <summary>
        ''' A Picklist copy kept apart from this line's own statecode, which is a
        ''' ContractDetailStateInfo. The two are independent fields of different types, and neither
        ''' is updated when the other changes.
        ''' </summary>
        Private contractstatecodeField As Picklist
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private customeridField As Customer
        
        Private discountField As CrmMoney
        
        Private effectivitycalendarField As String
        
        ''' <summary>
        ''' expireson and activeon are stored with no ordering check, so an expiry earlier than the
        ''' activation date is accepted here.
        ''' </summary>
        Private expiresonField As CrmDateTime
        
        Private initialquantityField As CrmNumber
        
        Private lineitemorderField As CrmNumber
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private netField As CrmMoney
        
        ''' <summary>
        ''' Typed UniqueIdentifier, not Lookup as on customeraddress. The same applies to owninguser
        ''' just below, so code moving owner data between these records must convert between the
        ''' types.
        ''' </summary>
        Private owningbusinessunitField As UniqueIdentifier
        
        Private owninguserField As UniqueIdentifier
        
        Private priceField As CrmMoney
        
        Private productidField As Lookup
        
        Private productserialnumberField As String
        
        Private rateField As CrmMoney
        
        Private serviceaddressField As Lookup
        
        Private servicecontractunitscodeField As Picklist
        
        ''' <summary>
        ''' State holder whose enum text and label travel together in one element. See
        ''' ContractDetailStateInfo below for how it is written.
        ''' </summary>
        Private statecodeField As ContractDetailStateInfo
        
        Private statuscodeField As Status
        
        Private titleField As String
        
        Private totalallotmentsField As CrmNumber
        
        ''' <summary>
        ''' uomid and uomscheduleid are separate Lookups. Nothing here checks that the chosen unit
        ''' belongs to the chosen schedule.
        ''' </summary>
        Private uomidField As Lookup
        
        Private uomscheduleidField As Lookup
        
        '''<remarks/>
        Public Property activeon() As CrmDateTime
            Get
                Return Me.activeonField
            End Get
            Set
                Me.activeonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allotmentsremaining() As CrmNumber
            Get
                Return Me.allotmentsremainingField
            End Get
            Set
                Me.allotmentsremainingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allotmentsused() As CrmNumber
            Get
                Return Me.allotmentsusedField
            End Get
            Set
                Me.allotmentsusedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractdetailid() As Key
            Get
                Return Me.contractdetailidField
            End Get
            Set
                Me.contractdetailidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractid() As Lookup
            Get
                Return Me.contractidField
            End Get
            Set
                Me.contractidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractstatecode() As Picklist
            Get
                Return Me.contractstatecodeField
            End Get
            Set
                Me.contractstatecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerid() As Customer
            Get
                Return Me.customeridField
            End Get
            Set
                Me.customeridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property discount() As CrmMoney
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectivitycalendar() As String
            Get
                Return Me.effectivitycalendarField
            End Get
            Set
                Me.effectivitycalendarField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expireson() As CrmDateTime
            Get
                Return Me.expiresonField
            End Get
            Set
                Me.expiresonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property initialquantity() As CrmNumber
            Get
                Return Me.initialquantityField
            End Get
            Set
                Me.initialquantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineitemorder() As CrmNumber
            Get
                Return Me.lineitemorderField
            End Get
            Set
                Me.lineitemorderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property net() As CrmMoney
            Get
                Return Me.netField
            End Get
            Set
                ' Stores net exactly as given. Since no member computes it from price, rate or
                ' discount, callers that change those fields must set net themselves if it needs
                ' to match.
                Me.netField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owningbusinessunit() As UniqueIdentifier
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owninguser() As UniqueIdentifier
            Get
                Return Me.owninguserField
            End Get
            Set
                Me.owninguserField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property price() As CrmMoney
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productid() As Lookup
            Get
                Return Me.productidField
            End Get
            Set
                Me.productidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property productserialnumber() As String
            Get
                Return Me.productserialnumberField
            End Get
            Set
                Me.productserialnumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As CrmMoney
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property serviceaddress() As Lookup
            Get
                Return Me.serviceaddressField
            End Get
            Set
                Me.serviceaddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property servicecontractunitscode() As Picklist
            Get
                Return Me.servicecontractunitscodeField
            End Get
            Set
                Me.servicecontractunitscodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statecode() As ContractDetailStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalallotments() As CrmNumber
            Get
                Return Me.totalallotmentsField
            End Get
            Set
                Me.totalallotmentsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uomid() As Lookup
            Get
                Return Me.uomidField
            End Get
            Set
                Me.uomidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property uomscheduleid() As Lookup
            Get
                Return Me.uomscheduleidField
            End Get
            Set
                Me.uomscheduleidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ContractDetailStateInfo
        
        ''' <summary>
        ''' Counterpart of DiscountTypeStateInfo for contract lines. The ContractDetailState enum in
        ''' Value is written as element text, and formattedvalue is written as an attribute on the
        ''' same element. For example, Value set to member M with formattedvalue "Shown" gives a
        ''' statecode element with formattedvalue="Shown" and M's serialized name as its text.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' An enum value, so it cannot be Nothing. An unset holder still writes the enum's zero
        ''' value, and the write fails if zero matches no member of ContractDetailState.
        ''' </summary>
        Private valueField As ContractDetailState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                ' Returns the label exactly as received or assigned. Nothing here checks that it
                ' describes the current Value.
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ContractDetailState
            Get
                ' Marked XmlText with a non-string type, so adding any member that serializes as a
                ' child element would make the serializer reject this class.
                Return Me.valueField
            End Get
            Set
                ' Changes only the enum. formattedvalue keeps its old label until it is set
                ' separately.
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace

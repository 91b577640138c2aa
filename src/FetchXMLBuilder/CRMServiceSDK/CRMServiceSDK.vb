' Option Strict Off lets code in this file convert between types implicitly and late-bind without
' casts, and Option Explicit On still requires every variable to be declared. The file defines
' serializable data classes for records exchanged with a CRM web service through XmlSerializer:
' quarterly fiscal calendars, product price levels, products, privileges, price levels, plugin
' types and phone calls, plus three small state wrappers that pair an enum value with a display
' string. Each record class inherits BusinessEntity, keeps one private backing field per property
' and exposes it through a property that stores and returns the value with no checks or
' conversions. The serializer creates each object through its parameterless constructor and then
' sets the properties whose names match XML element names. No member here calls another, so no
' call order is needed.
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
    ''' Holds one quarterly fiscal calendar record: four separate money amounts, quarter1 to
    ''' quarter4, the date they take effect, a period type, and Lookup links to a business unit, a
    ''' salesperson and the creating and modifying users. XmlType places the type in the service's
    ''' schema namespace given in the attribute, which the serializer uses when it matches XML to
    ''' this class. Serializable lets formatters copy all the private fields. DebuggerStepThrough
    ''' makes the debugger step over these members rather than into them. The other record classes
    ''' in this file carry the same four attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class quarterlyfiscalcalendar
        Inherits CRMServiceSDK.BusinessEntity
        
        Private businessunitidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' createdby, createdon, modifiedby and modifiedon recur in six of the seven record classes
        ''' here. They are ordinary settable fields, and nothing in this file fills them in
        ''' automatically.
        ''' </summary>
        Private createdbyField As CRMServiceSDK.Lookup
        
        Private createdonField As CRMServiceSDK.CrmDateTime
        
        Private effectiveonField As CRMServiceSDK.CrmDateTime
        
        Private fiscalperiodtypeField As CRMServiceSDK.CrmNumber
        
        Private modifiedbyField As CRMServiceSDK.Lookup
        
        Private modifiedonField As CRMServiceSDK.CrmDateTime
        
        ''' <summary>
        ''' quarter1Field through quarter4Field are four independent fields. Nothing here sums them
        ''' or keeps them consistent, so a yearly figure has to be worked out by the caller from all
        ''' four.
        ''' </summary>
        Private quarter1Field As CRMServiceSDK.CrmMoney
        
        Private quarter2Field As CRMServiceSDK.CrmMoney
        
        Private quarter3Field As CRMServiceSDK.CrmMoney
        
        Private quarter4Field As CRMServiceSDK.CrmMoney
        
        Private salespersonidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' This is the one field in the class typed Key. Every other id-named field in this class
        ''' is a Lookup.
        ''' </summary>
        Private userfiscalcalendaridField As CRMServiceSDK.Key
        
        ''' <summary>
        ''' XmlSerializer calls this parameterless constructor before it fills in properties. The
        ''' constructor only runs the BusinessEntity constructor, so each field starts at its type's
        ''' default value. If a constructor with parameters were added without keeping this one,
        ''' XmlSerializer could no longer create the type. DebuggerNonUserCode hides the constructor
        ''' when the debugger is stepping only through user code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each property in this class is a direct pass-through: the getter returns the field and
        ''' the setter replaces it, with no validation or change notification.
        ''' </summary>
        Public Property businessunitid() As CRMServiceSDK.Lookup
            Get
                Return Me.businessunitidField
            End Get
            Set
                ' The setter accepts Nothing as well and simply stores it in the field.
                Me.businessunitidField = value
            End Set
        End Property
        
        Public Property createdby() As CRMServiceSDK.Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property effectiveon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.effectiveonField
            End Get
            Set
                Me.effectiveonField = value
            End Set
        End Property
        
        Public Property fiscalperiodtype() As CRMServiceSDK.CrmNumber
            Get
                Return Me.fiscalperiodtypeField
            End Get
            Set
                Me.fiscalperiodtypeField = value
            End Set
        End Property
        
        Public Property modifiedby() As CRMServiceSDK.Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' quarter1 is read and written without reference to the other three quarters, so setting
        ''' one never adjusts the others.
        ''' </summary>
        Public Property quarter1() As CRMServiceSDK.CrmMoney
            Get
                Return Me.quarter1Field
            End Get
            Set
                Me.quarter1Field = value
            End Set
        End Property
        
        Public Property quarter2() As CRMServiceSDK.CrmMoney
            Get
                Return Me.quarter2Field
            End Get
            Set
                Me.quarter2Field = value
            End Set
        End Property
        
        Public Property quarter3() As CRMServiceSDK.CrmMoney
            Get
                Return Me.quarter3Field
            End Get
            Set
                Me.quarter3Field = value
            End Set
        End Property
        
        Public Property quarter4() As CRMServiceSDK.CrmMoney
            Get
                Return Me.quarter4Field
            End Get
            Set
                Me.quarter4Field = value
            End Set
        End Property
        
        Public Property salespersonid() As CRMServiceSDK.Lookup
            Get
                Return Me.salespersonidField
            End Get
            Set
                Me.salespersonidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer uses the property name as the XML element name. Renaming this or any
        ''' other property here would stop it matching the element the service sends, and the field
        ''' would stay unset without any error being raised.
        ''' </summary>
        Public Property userfiscalcalendarid() As CRMServiceSDK.Key
            Get
                Return Me.userfiscalcalendaridField
            End Get
            Set
                Me.userfiscalcalendaridField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a product's entry in a price level. It links a product, a price level, a unit and a
    ''' unit schedule, and stores a money amount, a percentage, and picklist codes for pricing
    ''' method, selling quantity and rounding. It carries the same serializer, debugger and
    ''' Serializable attributes as quarterlyfiscalcalendar, and its properties are the same plain
    ''' pass-throughs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class productpricelevel
        Inherits CRMServiceSDK.BusinessEntity
        
        Private amountField As CRMServiceSDK.CrmMoney
        
        Private createdbyField As CRMServiceSDK.Lookup
        
        Private createdonField As CRMServiceSDK.CrmDateTime
        
        Private discounttypeidField As CRMServiceSDK.Lookup
        
        Private modifiedbyField As CRMServiceSDK.Lookup
        
        Private modifiedonField As CRMServiceSDK.CrmDateTime
        
        ''' <summary>
        ''' This field is typed UniqueIdentifier, while product, pricelevel and plugintype type
        ''' organizationid as a Lookup. Code that copies organizationid between these classes has to
        ''' deal with the two different types.
        ''' </summary>
        Private organizationidField As CRMServiceSDK.UniqueIdentifier
        
        ''' <summary>
        ''' amount and percentage are stored side by side. Neither is derived from the other.
        ''' </summary>
        Private percentageField As CRMServiceSDK.CrmDecimal
        
        Private pricelevelidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' The Picklist code is stored exactly as given. No code here reads it to choose between
        ''' amount and percentage.
        ''' </summary>
        Private pricingmethodcodeField As CRMServiceSDK.Picklist
        
        Private productidField As CRMServiceSDK.Lookup
        
        Private productpricelevelidField As CRMServiceSDK.Key
        
        Private quantitysellingcodeField As CRMServiceSDK.Picklist
        
        ''' <summary>
        ''' roundingoptionamount, roundingoptioncode and roundingpolicycode are independent values.
        ''' Nothing in this class applies any rounding to amount.
        ''' </summary>
        Private roundingoptionamountField As CRMServiceSDK.CrmMoney
        
        Private roundingoptioncodeField As CRMServiceSDK.Picklist
        
        Private roundingpolicycodeField As CRMServiceSDK.Picklist
        
        ''' <summary>
        ''' uomid and uomscheduleid are separate Lookups, and nothing here relates one to the other.
        ''' </summary>
        Private uomidField As CRMServiceSDK.Lookup
        
        Private uomscheduleidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' This is the same parameterless constructor pattern as quarterlyfiscalcalendar, and
        ''' XmlSerializer needs it to create instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The money value is stored as assigned. No currency or sign check happens here.
        ''' </summary>
        Public Property amount() As CRMServiceSDK.CrmMoney
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        Public Property createdby() As CRMServiceSDK.Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property discounttypeid() As CRMServiceSDK.Lookup
            Get
                Return Me.discounttypeidField
            End Get
            Set
                Me.discounttypeidField = value
            End Set
        End Property
        
        Public Property modifiedby() As CRMServiceSDK.Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because this returns a UniqueIdentifier rather than a Lookup, it cannot be handled the
        ''' same way as organizationid on product without going through the two types separately.
        ''' </summary>
        Public Property organizationid() As CRMServiceSDK.UniqueIdentifier
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        Public Property percentage() As CRMServiceSDK.CrmDecimal
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
            End Set
        End Property
        
        Public Property pricelevelid() As CRMServiceSDK.Lookup
            Get
                Return Me.pricelevelidField
            End Get
            Set
                Me.pricelevelidField = value
            End Set
        End Property
        
        Public Property pricingmethodcode() As CRMServiceSDK.Picklist
            Get
                Return Me.pricingmethodcodeField
            End Get
            Set
                Me.pricingmethodcodeField = value
            End Set
        End Property
        
        Public Property productid() As CRMServiceSDK.Lookup
            Get
                Return Me.productidField
            End Get
            Set
                Me.productidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' productpricelevelid is this class's Key. The product and price level it belongs to are
        ''' held separately, in productid and pricelevelid.
        ''' </summary>
        Public Property productpricelevelid() As CRMServiceSDK.Key
            Get
                Return Me.productpricelevelidField
            End Get
            Set
                Me.productpricelevelidField = value
            End Set
        End Property
        
        Public Property quantitysellingcode() As CRMServiceSDK.Picklist
            Get
                Return Me.quantitysellingcodeField
            End Get
            Set
                Me.quantitysellingcodeField = value
            End Set
        End Property
        
        Public Property roundingoptionamount() As CRMServiceSDK.CrmMoney
            Get
                Return Me.roundingoptionamountField
            End Get
            Set
                Me.roundingoptionamountField = value
            End Set
        End Property
        
        Public Property roundingoptioncode() As CRMServiceSDK.Picklist
            Get
                Return Me.roundingoptioncodeField
            End Get
            Set
                Me.roundingoptioncodeField = value
            End Set
        End Property
        
        Public Property roundingpolicycode() As CRMServiceSDK.Picklist
            Get
                Return Me.roundingpolicycodeField
            End Get
            Set
                Me.roundingpolicycodeField = value
            End Set
        End Property
        
        Public Property uomid() As CRMServiceSDK.Lookup
            Get
                Return Me.uomidField
            End Get
            Set
                Me.uomidField = value
            End Set
        End Property
        
        Public Property uomscheduleid() As CRMServiceSDK.Lookup
            Get
                Return Me.uomscheduleidField
            End Get
            Set
                Me.uomscheduleidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a product record: naming and number strings, three money values, stock figures,
    ''' unit-of-measure defaults, kit and stock-item flags, a ProductStateInfo state wrapper and a
    ''' status. It is the largest class in this file, yet each property is still a pass-through to
    ''' its own field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class product
        Inherits CRMServiceSDK.BusinessEntity
        
        Private createdbyField As CRMServiceSDK.Lookup
        
        Private createdonField As CRMServiceSDK.CrmDateTime
        
        ''' <summary>
        ''' currentcostField, priceField and standardcostField are three separate money fields, and
        ''' none of them is derived from the others.
        ''' </summary>
        Private currentcostField As CRMServiceSDK.CrmMoney
        
        Private defaultuomidField As CRMServiceSDK.Lookup
        
        Private defaultuomscheduleidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' String fields start as Nothing. XmlSerializer leaves a Nothing string out of the output
        ''' entirely, so an unset description does not appear in the XML it writes.
        ''' </summary>
        Private descriptionField As String
        
        Private iskitField As CRMServiceSDK.CrmBoolean
        
        Private isstockitemField As CRMServiceSDK.CrmBoolean
        
        Private modifiedbyField As CRMServiceSDK.Lookup
        
        Private modifiedonField As CRMServiceSDK.CrmDateTime
        
        Private nameField As String
        
        ''' <summary>
        ''' The serializer reads and writes this field under the element name new_productclass, so
        ''' the property name must stay exactly as it is for the data to match.
        ''' </summary>
        Private new_productclassField As CRMServiceSDK.Picklist
        
        ''' <summary>
        ''' In this class organizationid is a Lookup, unlike the UniqueIdentifier used by
        ''' productpricelevel.
        ''' </summary>
        Private organizationidField As CRMServiceSDK.Lookup
        
        Private priceField As CRMServiceSDK.CrmMoney
        
        Private pricelevelidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' productidField is this class's Key. In productpricelevel the same name, productid, is a
        ''' Lookup, so the same name carries different types across the classes.
        ''' </summary>
        Private productidField As CRMServiceSDK.Key
        
        Private productnumberField As String
        
        Private producttypecodeField As CRMServiceSDK.Picklist
        
        Private producturlField As String
        
        Private quantitydecimalField As CRMServiceSDK.CrmNumber
        
        Private quantityonhandField As CRMServiceSDK.CrmDecimal
        
        Private sizeField As String
        
        Private standardcostField As CRMServiceSDK.CrmMoney
        
        ''' <summary>
        ''' Its type is defined in this file: ProductStateInfo is a class, so the field is Nothing
        ''' until assigned and the serializer then leaves out statecode. Once the field is set,
        ''' statecode is written as one element with a formattedvalue attribute and the state as its
        ''' text.
        ''' </summary>
        Private statecodeField As CRMServiceSDK.ProductStateInfo
        
        Private statuscodeField As CRMServiceSDK.Status
        
        Private stockvolumeField As CRMServiceSDK.CrmDecimal
        
        Private stockweightField As CRMServiceSDK.CrmDecimal
        
        Private subjectidField As CRMServiceSDK.Lookup
        
        Private suppliernameField As String
        
        Private vendornameField As String
        
        Private vendorpartnumberField As String
        
        ''' <summary>
        ''' This is the same parameterless constructor the serializer relies on in the other record
        ''' classes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As CRMServiceSDK.Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property currentcost() As CRMServiceSDK.CrmMoney
            Get
                Return Me.currentcostField
            End Get
            Set
                Me.currentcostField = value
            End Set
        End Property
        
        Public Property defaultuomid() As CRMServiceSDK.Lookup
            Get
                Return Me.defaultuomidField
            End Get
            Set
                Me.defaultuomidField = value
            End Set
        End Property
        
        Public Property defaultuomscheduleid() As CRMServiceSDK.Lookup
            Get
                Return Me.defaultuomscheduleidField
            End Get
            Set
                Me.defaultuomscheduleidField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property iskit() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.iskitField
            End Get
            Set
                Me.iskitField = value
            End Set
        End Property
        
        Public Property isstockitem() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.isstockitemField
            End Get
            Set
                Me.isstockitemField = value
            End Set
        End Property
        
        Public Property modifiedby() As CRMServiceSDK.Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' name, productnumber, size, suppliername, vendorname and vendorpartnumber are plain
        ''' Strings with no length or format checks in this class.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property new_productclass() As CRMServiceSDK.Picklist
            Get
                Return Me.new_productclassField
            End Get
            Set
                Me.new_productclassField = value
            End Set
        End Property
        
        Public Property organizationid() As CRMServiceSDK.Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        Public Property price() As CRMServiceSDK.CrmMoney
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property pricelevelid() As CRMServiceSDK.Lookup
            Get
                Return Me.pricelevelidField
            End Get
            Set
                Me.pricelevelidField = value
            End Set
        End Property
        
        Public Property productid() As CRMServiceSDK.Key
            Get
                Return Me.productidField
            End Get
            Set
                Me.productidField = value
            End Set
        End Property
        
        Public Property productnumber() As String
            Get
                Return Me.productnumberField
            End Get
            Set
                Me.productnumberField = value
            End Set
        End Property
        
        Public Property producttypecode() As CRMServiceSDK.Picklist
            Get
                Return Me.producttypecodeField
            End Get
            Set
                Me.producttypecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The URL is kept as a free String and is neither parsed nor checked here.
        ''' </summary>
        Public Property producturl() As String
            Get
                Return Me.producturlField
            End Get
            Set
                Me.producturlField = value
            End Set
        End Property
        
        Public Property quantitydecimal() As CRMServiceSDK.CrmNumber
            Get
                Return Me.quantitydecimalField
            End Get
            Set
                Me.quantitydecimalField = value
            End Set
        End Property
        
        Public Property quantityonhand() As CRMServiceSDK.CrmDecimal
            Get
                Return Me.quantityonhandField
            End Get
            Set
                Me.quantityonhandField = value
            End Set
        End Property
        
        Public Property size() As String
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        Public Property standardcost() As CRMServiceSDK.CrmMoney
            Get
                Return Me.standardcostField
            End Get
            Set
                Me.standardcostField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If a product was read without a statecode, the wrapper itself is Nothing, and reading
        ''' statecode.Value throws NullReferenceException. Check statecode for Nothing first.
        ''' </summary>
        Public Property statecode() As CRMServiceSDK.ProductStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As CRMServiceSDK.Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
        
        Public Property stockvolume() As CRMServiceSDK.CrmDecimal
            Get
                Return Me.stockvolumeField
            End Get
            Set
                Me.stockvolumeField = value
            End Set
        End Property
        
        Public Property stockweight() As CRMServiceSDK.CrmDecimal
            Get
                Return Me.stockweightField
            End Get
            Set
                Me.stockweightField = value
            End Set
        End Property
        
        Public Property subjectid() As CRMServiceSDK.Lookup
            Get
                Return Me.subjectidField
            End Get
            Set
                Me.subjectidField = value
            End Set
        End Property
        
        Public Property suppliername() As String
            Get
                Return Me.suppliernameField
            End Get
            Set
                Me.suppliernameField = value
            End Set
        End Property
        
        Public Property vendorname() As String
            Get
                Return Me.vendornameField
            End Get
            Set
                Me.vendornameField = value
            End Set
        End Property
        
        Public Property vendorpartnumber() As String
            Get
                Return Me.vendorpartnumberField
            End Get
            Set
                Me.vendorpartnumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a product state so that it serializes as a single element: the text is the
    ''' ProductState value and the formattedvalue attribute carries a display string beside it.
    ''' Unlike the record classes it does not inherit BusinessEntity and has only two members. For
    ''' example, with Value set to one member of the enum and formattedvalue set to a label, the
    ''' serializer writes the statecode element with that member's name as text and the label as its
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class ProductStateInfo
        
        ''' <summary>
        ''' This field is Nothing by default, and XmlSerializer then omits the attribute, so the
        ''' element carries only the state text.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' An enum field is never Nothing. Before it is assigned it holds the enum's zero value,
        ''' and that value is what the serializer sees if Value was never set.
        ''' </summary>
        Private valueField As ProductState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' This class inherits nothing else, so MyBase.New here runs Object's constructor.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' XmlAttribute maps this property to an attribute of the enclosing element rather than a
        ''' child element. Nothing here derives it from Value, so the two can disagree when they are
        ''' set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText makes this property the element's text content, and the serializer writes and
        ''' parses it by enum member name. Inside the setter, value is the implicit setter
        ''' parameter, not this property, because Visual Basic ignores case. Writing Me.Value there
        ''' instead would call the setter again without end.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ProductState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a privilege record: its name, an accessright number, a Key, and four CrmBoolean flags
    ''' named canbebasic, canbedeep, canbeglobal and canbelocal. The four flags are independent:
    ''' nothing here requires any of them to be set or keeps them consistent with accessright.
    ''' Unlike most record classes here, it has no created or modified audit fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class privilege
        Inherits CRMServiceSDK.BusinessEntity
        
        ''' <summary>
        ''' accessright is a CrmNumber kept as given. No code in this class reads it together with
        ''' the flags.
        ''' </summary>
        Private accessrightField As CRMServiceSDK.CrmNumber
        
        Private canbebasicField As CRMServiceSDK.CrmBoolean
        
        Private canbedeepField As CRMServiceSDK.CrmBoolean
        
        Private canbeglobalField As CRMServiceSDK.CrmBoolean
        
        Private canbelocalField As CRMServiceSDK.CrmBoolean
        
        Private nameField As String
        
        Private privilegeidField As CRMServiceSDK.Key
        
        ''' <summary>
        ''' Parameterless constructor, kept so that XmlSerializer can create the object before
        ''' setting its properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property accessright() As CRMServiceSDK.CrmNumber
            Get
                Return Me.accessrightField
            End Get
            Set
                Me.accessrightField = value
            End Set
        End Property
        
        Public Property canbebasic() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.canbebasicField
            End Get
            Set
                Me.canbebasicField = value
            End Set
        End Property
        
        Public Property canbedeep() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.canbedeepField
            End Get
            Set
                Me.canbedeepField = value
            End Set
        End Property
        
        Public Property canbeglobal() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.canbeglobalField
            End Get
            Set
                Me.canbeglobalField = value
            End Set
        End Property
        
        Public Property canbelocal() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.canbelocalField
            End Get
            Set
                Me.canbelocalField = value
            End Set
        End Property
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property privilegeid() As CRMServiceSDK.Key
            Get
                Return Me.privilegeidField
            End Get
            Set
                Me.privilegeidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a price list record: name and description, a begin date and an end date, picklist
    ''' codes for freight terms, payment method and shipping method, a PriceLevelStateInfo state and
    ''' a status. Its pricelevelid is a Key, while product and productpricelevel refer to a price
    ''' level through a Lookup field of the same name, so the same name does not mean the same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class pricelevel
        Inherits CRMServiceSDK.BusinessEntity
        
        ''' <summary>
        ''' begindateField and enddateField are separate fields. The setters store whatever they are
        ''' given without comparing the two dates.
        ''' </summary>
        Private begindateField As CRMServiceSDK.CrmDateTime
        
        Private createdbyField As CRMServiceSDK.Lookup
        
        Private createdonField As CRMServiceSDK.CrmDateTime
        
        Private descriptionField As String
        
        Private enddateField As CRMServiceSDK.CrmDateTime
        
        Private freighttermscodeField As CRMServiceSDK.Picklist
        
        Private modifiedbyField As CRMServiceSDK.Lookup
        
        Private modifiedonField As CRMServiceSDK.CrmDateTime
        
        Private nameField As String
        
        Private organizationidField As CRMServiceSDK.Lookup
        
        Private paymentmethodcodeField As CRMServiceSDK.Picklist
        
        Private pricelevelidField As CRMServiceSDK.Key
        
        Private shippingmethodcodeField As CRMServiceSDK.Picklist
        
        ''' <summary>
        ''' The wrapper is a class defined in this file, so it stays Nothing until assigned and is
        ''' then left out of the serialized record.
        ''' </summary>
        Private statecodeField As CRMServiceSDK.PriceLevelStateInfo
        
        Private statuscodeField As CRMServiceSDK.Status
        
        ''' <summary>
        ''' Parameterless constructor needed by XmlSerializer, the same as in the other record
        ''' classes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property begindate() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.begindateField
            End Get
            Set
                Me.begindateField = value
            End Set
        End Property
        
        Public Property createdby() As CRMServiceSDK.Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property enddate() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.enddateField
            End Get
            Set
                Me.enddateField = value
            End Set
        End Property
        
        Public Property freighttermscode() As CRMServiceSDK.Picklist
            Get
                Return Me.freighttermscodeField
            End Get
            Set
                Me.freighttermscodeField = value
            End Set
        End Property
        
        Public Property modifiedby() As CRMServiceSDK.Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property organizationid() As CRMServiceSDK.Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        Public Property paymentmethodcode() As CRMServiceSDK.Picklist
            Get
                Return Me.paymentmethodcodeField
            End Get
            Set
                Me.paymentmethodcodeField = value
            End Set
        End Property
        
        Public Property pricelevelid() As CRMServiceSDK.Key
            Get
                Return Me.pricelevelidField
            End Get
            Set
                Me.pricelevelidField = value
            End Set
        End Property
        
        Public Property shippingmethodcode() As CRMServiceSDK.Picklist
            Get
                Return Me.shippingmethodcodeField
            End Get
            Set
                Me.shippingmethodcodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with product.statecode, check this wrapper for Nothing before reading its Value.
        ''' </summary>
        Public Property statecode() As CRMServiceSDK.PriceLevelStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As CRMServiceSDK.Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as ProductStateInfo but for PriceLevelState: one element whose text is the enum
    ''' value and whose formattedvalue attribute holds a display string. It does not inherit
    ''' BusinessEntity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class PriceLevelStateInfo
        
        Private formattedvalueField As String
        
        ''' <summary>
        ''' Holds the enum's zero value until it is assigned, never Nothing.
        ''' </summary>
        Private valueField As PriceLevelState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This is written as an attribute and is omitted while Nothing. It is not derived from
        ''' Value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The enum value is written as element text by member name. Inside the setter, value
        ''' refers to the setter's parameter, not this property.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As PriceLevelState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a plugin type record. Four separate strings, assemblyname, version, culture and
    ''' publickeytoken, sit beside a type name, a friendly name, the organization and the audit
    ''' lookups. Nothing here joins the four strings into one name or checks their format, so each
    ''' must be filled in separately by whoever builds the record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class plugintype
        Inherits CRMServiceSDK.BusinessEntity
        
        Private assemblynameField As String
        
        Private createdbyField As CRMServiceSDK.Lookup
        
        Private createdonField As CRMServiceSDK.CrmDateTime
        
        Private cultureField As String
        
        Private friendlynameField As String
        
        Private modifiedbyField As CRMServiceSDK.Lookup
        
        Private modifiedonField As CRMServiceSDK.CrmDateTime
        
        Private organizationidField As CRMServiceSDK.Lookup
        
        Private plugintypeidField As CRMServiceSDK.Key
        
        ''' <summary>
        ''' The token is stored as a plain String with no length or character check.
        ''' </summary>
        Private publickeytokenField As String
        
        Private typenameField As String
        
        Private versionField As String
        
        ''' <summary>
        ''' Parameterless constructor that XmlSerializer requires in order to create the object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property assemblyname() As String
            Get
                Return Me.assemblynameField
            End Get
            Set
                Me.assemblynameField = value
            End Set
        End Property
        
        Public Property createdby() As CRMServiceSDK.Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property culture() As String
            Get
                Return Me.cultureField
            End Get
            Set
                Me.cultureField = value
            End Set
        End Property
        
        Public Property friendlyname() As String
            Get
                Return Me.friendlynameField
            End Get
            Set
                Me.friendlynameField = value
            End Set
        End Property
        
        Public Property modifiedby() As CRMServiceSDK.Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property organizationid() As CRMServiceSDK.Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        Public Property plugintypeid() As CRMServiceSDK.Key
            Get
                Return Me.plugintypeidField
            End Get
            Set
                Me.plugintypeidField = value
            End Set
        End Property
        
        Public Property publickeytoken() As String
            Get
                Return Me.publickeytokenField
            End Get
            Set
                Me.publickeytokenField = value
            End Set
        End Property
        
        Public Property typename() As String
            Get
                Return Me.typenameField
            End Get
            Set
                Me.typenameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' version is a free String, not a System.Version, so nothing here parses or compares it.
        ''' Comparing two values as ordinal strings puts "10.0" before "9.0", because the character
        ''' 1 sorts before the character 9.
        ''' </summary>
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a phone call activity: scheduled and actual start, end and duration, the parties on
    ''' each side in the from and to arrays, phone number, subject and categories, priority, the
    ''' regarding record, owner, service, a PhoneCallStateInfo state and a status. It is the only
    ''' class in this file with array properties and the only one with an Owner-typed field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class phonecall
        Inherits CRMServiceSDK.BusinessEntity
        
        Private activityidField As CRMServiceSDK.Key
        
        ''' <summary>
        ''' actualdurationminutes is stored apart from actualstart and actualend and is never
        ''' computed from them. A call from 10:00 to 10:30 therefore keeps whatever duration was
        ''' assigned, and shows 30 only if the caller sets 30.
        ''' </summary>
        Private actualdurationminutesField As CRMServiceSDK.CrmNumber
        
        Private actualendField As CRMServiceSDK.CrmDateTime
        
        Private actualstartField As CRMServiceSDK.CrmDateTime
        
        Private categoryField As String
        
        Private createdbyField As CRMServiceSDK.Lookup
        
        Private createdonField As CRMServiceSDK.CrmDateTime
        
        Private descriptionField As String
        
        Private directioncodeField As CRMServiceSDK.CrmBoolean
        
        ''' <summary>
        ''' An array of activityparty that is Nothing until set; while it is Nothing the serializer
        ''' leaves out the from element. Assigning an array stores that same array object, so
        ''' changes made to its items through another reference show up here too.
        ''' </summary>
        Private fromField() As CRMServiceSDK.activityparty
        
        Private isbilledField As CRMServiceSDK.CrmBoolean
        
        Private isworkflowcreatedField As CRMServiceSDK.CrmBoolean
        
        Private modifiedbyField As CRMServiceSDK.Lookup
        
        Private modifiedonField As CRMServiceSDK.CrmDateTime
        
        Private owneridField As CRMServiceSDK.Owner
        
        Private owningbusinessunitField As CRMServiceSDK.Lookup
        
        Private phonenumberField As String
        
        Private prioritycodeField As CRMServiceSDK.Picklist
        
        Private regardingobjectidField As CRMServiceSDK.Lookup
        
        ''' <summary>
        ''' Like the actual duration, the scheduled duration is independent of scheduledstart and
        ''' scheduledend, and nothing here reconciles them.
        ''' </summary>
        Private scheduleddurationminutesField As CRMServiceSDK.CrmNumber
        
        Private scheduledendField As CRMServiceSDK.CrmDateTime
        
        Private scheduledstartField As CRMServiceSDK.CrmDateTime
        
        Private serviceidField As CRMServiceSDK.Lookup
        
        Private statecodeField As CRMServiceSDK.PhoneCallStateInfo
        
        Private statuscodeField As CRMServiceSDK.Status
        
        Private subcategoryField As String
        
        Private subjectField As String
        
        ''' <summary>
        ''' Holds the to array, with the same storage and Nothing rules as fromField.
        ''' </summary>
        Private toField() As CRMServiceSDK.activityparty
        
        ''' <summary>
        ''' Parameterless constructor; XmlSerializer uses it to create the call before it fills in
        ''' the arrays and other properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Its Key-typed property is activityid, and in quarterlyfiscalcalendar the Key is
        ''' userfiscalcalendarid. A record's key name therefore cannot be derived from its class
        ''' name.
        ''' </summary>
        Public Property activityid() As CRMServiceSDK.Key
            Get
                Return Me.activityidField
            End Get
            Set
                Me.activityidField = value
            End Set
        End Property
        
        Public Property actualdurationminutes() As CRMServiceSDK.CrmNumber
            Get
                Return Me.actualdurationminutesField
            End Get
            Set
                Me.actualdurationminutesField = value
            End Set
        End Property
        
        Public Property actualend() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.actualendField
            End Get
            Set
                Me.actualendField = value
            End Set
        End Property
        
        Public Property actualstart() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.actualstartField
            End Get
            Set
                Me.actualstartField = value
            End Set
        End Property
        
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property createdby() As CRMServiceSDK.Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property directioncode() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.directioncodeField
            End Get
            Set
                Me.directioncodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem with IsNullable false writes each party that is not Nothing as an item
        ''' element inside a from wrapper, and leaves out Nothing entries instead of writing nil
        ''' markers. An array of three parties whose middle entry is Nothing therefore serializes as
        ''' two items, and reading that XML back gives a two-element array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property from() As CRMServiceSDK.activityparty()
            Get
                Return Me.fromField
            End Get
            Set
                Me.fromField = value
            End Set
        End Property
        
        Public Property isbilled() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.isbilledField
            End Get
            Set
                Me.isbilledField = value
            End Set
        End Property
        
        Public Property isworkflowcreated() As CRMServiceSDK.CrmBoolean
            Get
                Return Me.isworkflowcreatedField
            End Get
            Set
                Me.isworkflowcreatedField = value
            End Set
        End Property
        
        Public Property modifiedby() As CRMServiceSDK.Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property ownerid() As CRMServiceSDK.Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As CRMServiceSDK.Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone number is kept as a free String. No format or length check happens here.
        ''' </summary>
        Public Property phonenumber() As String
            Get
                Return Me.phonenumberField
            End Get
            Set
                Me.phonenumberField = value
            End Set
        End Property
        
        Public Property prioritycode() As CRMServiceSDK.Picklist
            Get
                Return Me.prioritycodeField
            End Get
            Set
                Me.prioritycodeField = value
            End Set
        End Property
        
        Public Property regardingobjectid() As CRMServiceSDK.Lookup
            Get
                Return Me.regardingobjectidField
            End Get
            Set
                Me.regardingobjectidField = value
            End Set
        End Property
        
        Public Property scheduleddurationminutes() As CRMServiceSDK.CrmNumber
            Get
                Return Me.scheduleddurationminutesField
            End Get
            Set
                Me.scheduleddurationminutesField = value
            End Set
        End Property
        
        Public Property scheduledend() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.scheduledendField
            End Get
            Set
                Me.scheduledendField = value
            End Set
        End Property
        
        Public Property scheduledstart() As CRMServiceSDK.CrmDateTime
            Get
                Return Me.scheduledstartField
            End Get
            Set
                Me.scheduledstartField = value
            End Set
        End Property
        
        Public Property serviceid() As CRMServiceSDK.Lookup
            Get
                Return Me.serviceidField
            End Get
            Set
                Me.serviceidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this wrapper for Nothing before reading Value; a call read without a state has no
        ''' wrapper at all.
        ''' </summary>
        Public Property statecode() As CRMServiceSDK.PhoneCallStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As CRMServiceSDK.Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
        
        Public Property subcategory() As String
            Get
                Return Me.subcategoryField
            End Get
            Set
                Me.subcategoryField = value
            End Set
        End Property
        
        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword To, and the serializer still uses the plain
        ''' name to for the element. The same item rules as from apply: Nothing entries are skipped,
        ''' so the array read back can be shorter than the one sent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property [to]() As CRMServiceSDK.activityparty()
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-member wrapper pattern as ProductStateInfo, here holding a PhoneCallState as
    ''' element text with an optional formattedvalue attribute. It does not inherit BusinessEntity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Public Class PhoneCallStateInfo
        
        Private formattedvalueField As String
        
        ''' <summary>
        ''' As an enum, this field is never Nothing; until it is assigned it holds the enum's zero
        ''' value.
        ''' </summary>
        Private valueField As PhoneCallState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The class inherits nothing else, so MyBase.New calls Object's constructor.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This maps to an attribute of the statecode element and is omitted while Nothing. Nothing
        ''' ties it to Value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the element's text, written and read by enum member name. Inside the setter,
        ''' value is the implicit parameter; because Visual Basic ignores case, Me.Value there would
        ''' recurse.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As PhoneCallState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace

' Defines XML-serializable data classes for eight record types. Each is a BusinessEntity subclass
' whose public properties map one-to-one onto child elements of the same name. Each record type
' also has a companion StateInfo class that holds its statecode. Callers or the XmlSerializer set
' the properties, and the serializer reads them back to write XML in the namespace named on each
' type. No member validates, converts or shares state, so instances are independent, properties
' can be set in any order, and unset String members stay Nothing. A record's statecode uses its
' own StateInfo type, whose formattedvalue becomes an attribute and whose Value becomes element
' text.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' Holds one record's values as plain storage: every property below stores and returns its
    ''' backing field unchanged, so any check on a value must happen in the caller before a Set or
    ''' after a Get. The XmlType namespace fixes the namespace of the XML type name, so changing it
    ''' makes this class disagree with XML written against the current one.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_servciecode
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Backing fields are the property name plus a Field suffix. SerializableAttribute makes
        ''' runtime (non-XML) serialization record these private names, so renaming a field breaks
        ''' data saved that way even though the XML form, which follows property names, stays the
        ''' same.
        ''' </summary>
        Private createdbyField As Lookup
        
        ''' <summary>
        ''' Typed as CrmDateTime rather than System.DateTime, so callers get whatever that class
        ''' holds; nothing in this class converts, normalises or compares dates.
        ''' </summary>
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' String fields start as Nothing, and while they are Nothing the XmlSerializer leaves the
        ''' element out entirely. An assigned string is written as element text; for example,
        ''' new_servicecode set to "A1" is written as
        ''' &lt;new_servicecode&gt;A1&lt;/new_servicecode&gt;.
        ''' </summary>
        Private new_descriptionField As String
        
        ''' <summary>
        ''' The only Key-typed member of this class; the other reference members use Lookup, Owner,
        ''' CrmDateTime, CrmMoney or the state types.
        ''' </summary>
        Private new_servciecodeidField As Key
        
        Private new_servicecodeField As String
        
        Private new_servicerateField As CrmMoney
        
        Private new_servicetypeField As String
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        ''' <summary>
        ''' Uses the class-specific New_ServcieCodeStateInfo, whereas statuscode shares the Status
        ''' type with every record class in this namespace.
        ''' </summary>
        Private statecodeField As New_ServcieCodeStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' XmlSerializer requires this public parameterless constructor to create an instance
        ''' before it assigns properties during deserialization. Removing it, or keeping only
        ''' constructors that take parameters, stops this type from being read from XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Get returns exactly what the last Set stored, with no check, default or conversion;
        ''' before any Set it returns the field's initial value.
        ''' </summary>
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No ordering between createdon and modifiedon is enforced; each is stored exactly as
        ''' assigned.
        ''' </summary>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any length or content. Escaping characters such as &lt; and &amp; is left to the
        ''' XmlSerializer when it writes the element.
        ''' </summary>
        Public Property new_description() As String
            Get
                Return Me.new_descriptionField
            End Get
            Set
                Me.new_descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name is also the XML element name. Renaming it, even by one letter, makes
        ''' the serializer stop reading elements under the current name, and those values then stay
        ''' unset.
        ''' </summary>
        Public Property new_servciecodeid() As Key
            Get
                Return Me.new_servciecodeidField
            End Get
            Set
                Me.new_servciecodeidField = value
            End Set
        End Property
        
        Public Property new_servicecode() As String
            Get
                Return Me.new_servicecodeField
            End Get
            Set
                Me.new_servicecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CrmMoney is stored as handed in; no currency, precision or rounding is applied here.
        ''' </summary>
        Public Property new_servicerate() As CrmMoney
            Get
                Return Me.new_servicerateField
            End Get
            Set
                Me.new_servicerateField = value
            End Set
        End Property
        
        Public Property new_servicetype() As String
            Get
                Return Me.new_servicetypeField
            End Get
            Set
                Me.new_servicetypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Owner, separately from the Lookup behind owningbusinessunit below; nothing keeps
        ''' the two consistent with each other.
        ''' </summary>
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a statecode element; its formattedvalue attribute and its text both come from
        ''' the StateInfo object assigned here.
        ''' </summary>
        Public Property statecode() As New_ServcieCodeStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from statecode; setting one never changes the other.
        ''' </summary>
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carrier for a statecode value. The serializer writes Value as the element's text and
    ''' formattedvalue as an attribute on that same element, so one statecode element is read back
    ''' into one instance. It has no Inherits clause, unlike the record classes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_ServcieCodeStateInfo
        
        ''' <summary>
        ''' Stays Nothing unless set, and in that case the formattedvalue attribute is simply not
        ''' written.
        ''' </summary>
        Private formattedvalueField As String
        
        Private valueField As New_ServcieCodeState
        
        ''' <summary>
        ''' Needed so the serializer can create this object while reading a statecode element.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' XmlAttribute makes this an attribute of the enclosing element, not a child element. For
        ''' example, formattedvalue "X" with a Value v produces &lt;statecode
        ''' formattedvalue="X"&gt;v&lt;/statecode&gt;, where v is written as text.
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
        ''' XmlText writes this value as the element's text, so the property name Value never
        ''' appears in the XML. Renaming it leaves the XML unchanged. The serializer accepts only
        ''' one XmlText member per class, so no second text member can be added.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_ServcieCodeState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Besides the audit, owner and state members, this record has two Lookup members of its own,
    ''' new_contactid and new_institutionid. Nothing checks them against each other or against
    ''' owningbusinessunit.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_secondaryinstitutions
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Holds the contact Lookup; the serializer writes it under the element name new_contactid.
        ''' </summary>
        Private new_contactidField As Lookup
        
        Private new_institutionidField As Lookup
        
        Private new_nameField As String
        
        ''' <summary>
        ''' The Key-typed member of this class; no other member here uses Key.
        ''' </summary>
        Private new_secondaryinstitutionsidField As Key
        
        Private new_titleField As String
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_SecondaryInstitutionsStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' Public parameterless constructor required by the XmlSerializer to build this record
        ''' while reading XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not touch new_institutionid; each Lookup is serialized on its own.
        ''' </summary>
        Public Property new_contactid() As Lookup
            Get
                Return Me.new_contactidField
            End Get
            Set
                Me.new_contactidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the institution Lookup as given; no lookup against any other record happens here.
        ''' </summary>
        Public Property new_institutionid() As Lookup
            Get
                Return Me.new_institutionidField
            End Get
            Set
                Me.new_institutionidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' new_name and new_title are separate strings. A Nothing value leaves out only its own
        ''' element.
        ''' </summary>
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        Public Property new_secondaryinstitutionsid() As Key
            Get
                Return Me.new_secondaryinstitutionsidField
            End Get
            Set
                Me.new_secondaryinstitutionsidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No format or length rule is applied to the title.
        ''' </summary>
        Public Property new_title() As String
            Get
                Return Me.new_titleField
            End Get
            Set
                Me.new_titleField = value
            End Set
        End Property
        
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only accepts New_SecondaryInstitutionsStateInfo; assigning another record type's
        ''' StateInfo object does not compile.
        ''' </summary>
        Public Property statecode() As New_SecondaryInstitutionsStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the other StateInfo classes, but its Value is New_SecondaryInstitutionsState,
    ''' so state objects cannot be swapped between record types.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_SecondaryInstitutionsStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_SecondaryInstitutionsState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Emitted as an XML attribute; a Nothing value drops the attribute rather than writing it
        ''' empty.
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
        ''' Serialized as the element's text content, so the text of a statecode element is read
        ''' back into this property.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_SecondaryInstitutionsState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of the two smallest record classes here: beyond the audit, owner and state members it
    ''' has only new_name and its own Key, new_salesstageid.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_salesstage
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private new_nameField As String
        
        ''' <summary>
        ''' The only Key-typed field of this class.
        ''' </summary>
        Private new_salesstageidField As Key
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_SalesStageStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' XmlSerializer needs this constructor to create the object during deserialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only free-text member of this class; left Nothing, it is omitted from the output.
        ''' </summary>
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name is the XML element name. Renaming it would make the serializer skip
        ''' elements under the present name.
        ''' </summary>
        Public Property new_salesstageid() As Key
            Get
                Return Me.new_salesstageidField
            End Get
            Set
                Me.new_salesstageidField = value
            End Set
        End Property
        
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the record's own New_SalesStageStateInfo; the shared Status type goes on
        ''' statuscode below.
        ''' </summary>
        Public Property statecode() As New_SalesStageStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs New_SalesStageState with an optional formattedvalue string; the two are stored and
    ''' serialized independently.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_SalesStageStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_SalesStageState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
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
        ''' Value goes into the text of the statecode element, so its property name plays no part in
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_SalesStageState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other record classes, this one declares organizationid and neither ownerid nor
    ''' owningbusinessunit. Code that reads ownerid across these classes needs a separate path for
    ''' this one.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_purchasehistory
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Amount is CrmMoney here, while new_partsused keeps its new_price as a String; moving
        ''' values between them needs an explicit conversion.
        ''' </summary>
        Private new_amountField As CrmMoney
        
        Private new_contactidField As Lookup
        
        Private new_descriptionField As String
        
        ''' <summary>
        ''' new_historicaldata and new_producttype are both Picklist fields but stored separately;
        ''' setting one has no effect on the other.
        ''' </summary>
        Private new_historicaldataField As Picklist
        
        Private new_productidField As Lookup
        
        Private new_producttypeField As Picklist
        
        Private new_purchasedateField As CrmDateTime
        
        Private new_purchasehistoryidField As Key
        
        ''' <summary>
        ''' Quantity is CrmNumber here, whereas new_partsused keeps new_qty as a String, so the two
        ''' cannot be assigned to each other directly.
        ''' </summary>
        Private new_qtyField As CrmNumber
        
        ''' <summary>
        ''' Sits where other record classes place their ownership members; it is a Lookup like
        ''' owningbusinessunit but serialized under its own element name.
        ''' </summary>
        Private organizationidField As Lookup
        
        Private statecodeField As New_PurchaseHistoryStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' Parameterless constructor called by the XmlSerializer before it assigns any property
        ''' read from XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the CrmMoney object as given; no total is computed from new_qty.
        ''' </summary>
        Public Property new_amount() As CrmMoney
            Get
                Return Me.new_amountField
            End Get
            Set
                Me.new_amountField = value
            End Set
        End Property
        
        Public Property new_contactid() As Lookup
            Get
                Return Me.new_contactidField
            End Get
            Set
                Me.new_contactidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no length or format rule; a Nothing value omits the element.
        ''' </summary>
        Public Property new_description() As String
            Get
                Return Me.new_descriptionField
            End Get
            Set
                Me.new_descriptionField = value
            End Set
        End Property
        
        Public Property new_historicaldata() As Picklist
            Get
                Return Me.new_historicaldataField
            End Get
            Set
                Me.new_historicaldataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of new_producttype; nothing checks that the two agree.
        ''' </summary>
        Public Property new_productid() As Lookup
            Get
                Return Me.new_productidField
            End Get
            Set
                Me.new_productidField = value
            End Set
        End Property
        
        Public Property new_producttype() As Picklist
            Get
                Return Me.new_producttypeField
            End Get
            Set
                Me.new_producttypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from createdon; neither date is ever filled from the other.
        ''' </summary>
        Public Property new_purchasedate() As CrmDateTime
            Get
                Return Me.new_purchasedateField
            End Get
            Set
                Me.new_purchasedateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Key-typed member of this class, stored and returned unchanged.
        ''' </summary>
        Public Property new_purchasehistoryid() As Key
            Get
                Return Me.new_purchasehistoryidField
            End Get
            Set
                Me.new_purchasehistoryidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check: any CrmNumber, including one holding zero or a negative value, is
        ''' accepted as is.
        ''' </summary>
        Public Property new_qty() As CrmNumber
            Get
                Return Me.new_qtyField
            End Get
            Set
                Me.new_qtyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only organization-level Lookup in this class; see the class note on its missing
        ''' owner members.
        ''' </summary>
        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed New_PurchaseHistoryStateInfo, so only that state class can be assigned here.
        ''' </summary>
        Public Property statecode() As New_PurchaseHistoryStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Companion state holder for new_purchasehistory, with the usual attribute-plus-text layout on
    ''' the statecode element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_PurchaseHistoryStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_PurchaseHistoryState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stored and written verbatim as the formattedvalue attribute; it is not derived from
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
        ''' The text of the statecode element maps here; no conversion happens in this class beyond
        ''' what the serializer does for the New_PurchaseHistoryState type.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_PurchaseHistoryState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The widest record class here. Most detail members are plain strings, including new_price and
    ''' new_qty, so any numeric or date parsing of them is left to the caller.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_partsused
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' The only date here besides createdon and modifiedon, and like them it is stored without
        ''' checks.
        ''' </summary>
        Private new_activitydateField As CrmDateTime
        
        Private new_callcodeField As Picklist
        
        ''' <summary>
        ''' new_caseid and new_caseno are stored independently; setting one never updates the other.
        ''' </summary>
        Private new_caseidField As Lookup
        
        Private new_casenoField As String
        
        ''' <summary>
        ''' new_location and new_locaton are two separate fields, each serialized under its own
        ''' element name, so a value in one is never read from or copied into the other.
        ''' </summary>
        Private new_locationField As String
        
        Private new_locatonField As String
        
        Private new_nameField As String
        
        ''' <summary>
        ''' new_newserialno and new_serialno are distinct strings; neither is derived from the
        ''' other.
        ''' </summary>
        Private new_newserialnoField As String
        
        Private new_partinstalledField As String
        
        ''' <summary>
        ''' new_partno is free text while new_partnoid is a Lookup; nothing keeps them in step.
        ''' </summary>
        Private new_partnoField As String
        
        Private new_partnoidField As Lookup
        
        Private new_partsusedidField As Key
        
        Private new_partusedtypeField As Picklist
        
        ''' <summary>
        ''' Stored as text, so "12.50" comes back exactly as "12.50"; no culture, rounding or
        ''' numeric check applies.
        ''' </summary>
        Private new_priceField As String
        
        ''' <summary>
        ''' A String here, unlike the CrmNumber new_qty on new_purchasehistory; "3" and "three" are
        ''' both accepted.
        ''' </summary>
        Private new_qtyField As String
        
        Private new_serialnoField As String
        
        Private new_supporttypeField As Picklist
        
        ''' <summary>
        ''' new_tool is free text and new_toolid a Lookup; the two are set and serialized
        ''' separately.
        ''' </summary>
        Private new_toolField As String
        
        Private new_toolidField As Lookup
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_PartsUsedStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' XmlSerializer calls this constructor first, then fills each property whose element
        ''' appears in the XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property new_activitydate() As CrmDateTime
            Get
                Return Me.new_activitydateField
            End Get
            Set
                Me.new_activitydateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Picklist member; any Picklist object, or none, is accepted without checking its
        ''' contents.
        ''' </summary>
        Public Property new_callcode() As Picklist
            Get
                Return Me.new_callcodeField
            End Get
            Set
                Me.new_callcodeField = value
            End Set
        End Property
        
        Public Property new_caseid() As Lookup
            Get
                Return Me.new_caseidField
            End Get
            Set
                Me.new_caseidField = value
            End Set
        End Property
        
        Public Property new_caseno() As String
            Get
                Return Me.new_casenoField
            End Get
            Set
                Me.new_casenoField = value
            End Set
        End Property
        
        Public Property new_location() As String
            Get
                Return Me.new_locationField
            End Get
            Set
                Me.new_locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is new_locaton, exactly as spelled. Values sent under new_location go
        ''' to the other property.
        ''' </summary>
        Public Property new_locaton() As String
            Get
                Return Me.new_locatonField
            End Get
            Set
                Me.new_locatonField = value
            End Set
        End Property
        
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        Public Property new_newserialno() As String
            Get
                Return Me.new_newserialnoField
            End Get
            Set
                Me.new_newserialnoField = value
            End Set
        End Property
        
        Public Property new_partinstalled() As String
            Get
                Return Me.new_partinstalledField
            End Get
            Set
                Me.new_partinstalledField = value
            End Set
        End Property
        
        Public Property new_partno() As String
            Get
                Return Me.new_partnoField
            End Get
            Set
                Me.new_partnoField = value
            End Set
        End Property
        
        Public Property new_partnoid() As Lookup
            Get
                Return Me.new_partnoidField
            End Get
            Set
                Me.new_partnoidField = value
            End Set
        End Property
        
        Public Property new_partsusedid() As Key
            Get
                Return Me.new_partsusedidField
            End Get
            Set
                Me.new_partsusedidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored apart from new_supporttype and new_callcode, which are also Picklist members of
        ''' this class.
        ''' </summary>
        Public Property new_partusedtype() As Picklist
            Get
                Return Me.new_partusedtypeField
            End Get
            Set
                Me.new_partusedtypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the same string that was set; arithmetic on it requires parsing by the caller.
        ''' </summary>
        Public Property new_price() As String
            Get
                Return Me.new_priceField
            End Get
            Set
                Me.new_priceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text quantity; zero, blank or non-numeric text all pass through unchanged.
        ''' </summary>
        Public Property new_qty() As String
            Get
                Return Me.new_qtyField
            End Get
            Set
                Me.new_qtyField = value
            End Set
        End Property
        
        Public Property new_serialno() As String
            Get
                Return Me.new_serialnoField
            End Get
            Set
                Me.new_serialnoField = value
            End Set
        End Property
        
        Public Property new_supporttype() As Picklist
            Get
                Return Me.new_supporttypeField
            End Get
            Set
                Me.new_supporttypeField = value
            End Set
        End Property
        
        Public Property new_tool() As String
            Get
                Return Me.new_toolField
            End Get
            Set
                Me.new_toolField = value
            End Set
        End Property
        
        Public Property new_toolid() As Lookup
            Get
                Return Me.new_toolidField
            End Get
            Set
                Me.new_toolidField = value
            End Set
        End Property
        
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only a New_PartsUsedStateInfo can be assigned; it supplies both the attribute and the
        ''' text of statecode.
        ''' </summary>
        Public Property statecode() As New_PartsUsedStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' State carrier for new_partsused. Its Value type is New_PartsUsedState, and formattedvalue is
    ''' optional.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_PartsUsedStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_PartsUsedState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_PartsUsedState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Beyond the audit, owner and state members, this record has four Lookups of its own
    ''' (new_caseid, new_contactid, new_partid and new_siteid) and its own new_createdate besides
    ''' createdon.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_partrequest
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private new_caseidField As Lookup
        
        Private new_commentsField As String
        
        Private new_contactidField As Lookup
        
        ''' <summary>
        ''' No phone format is enforced; the string is kept and written exactly as given.
        ''' </summary>
        Private new_contactphoneField As String
        
        Private new_createdateField As CrmDateTime
        
        Private new_nameField As String
        
        Private new_partidField As Lookup
        
        Private new_partrequestidField As Key
        
        ''' <summary>
        ''' Priority is a Picklist; no default is set, so it is unset until assigned.
        ''' </summary>
        Private new_priorityField As Picklist
        
        Private new_siteidField As Lookup
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_PartRequestStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' Required public parameterless constructor; XmlSerializer cannot create this record from
        ''' XML without it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property new_caseid() As Lookup
            Get
                Return Me.new_caseidField
            End Get
            Set
                Me.new_caseidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comments of any length are kept verbatim; the serializer escapes markup characters on
        ''' output.
        ''' </summary>
        Public Property new_comments() As String
            Get
                Return Me.new_commentsField
            End Get
            Set
                Me.new_commentsField = value
            End Set
        End Property
        
        Public Property new_contactid() As Lookup
            Get
                Return Me.new_contactidField
            End Get
            Set
                Me.new_contactidField = value
            End Set
        End Property
        
        Public Property new_contactphone() As String
            Get
                Return Me.new_contactphoneField
            End Get
            Set
                Me.new_contactphoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from createdon; assigning one leaves the other untouched.
        ''' </summary>
        Public Property new_createdate() As CrmDateTime
            Get
                Return Me.new_createdateField
            End Get
            Set
                Me.new_createdateField = value
            End Set
        End Property
        
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Lookup in this class is stored on its own; setting new_partid does not affect
        ''' new_siteid or new_caseid.
        ''' </summary>
        Public Property new_partid() As Lookup
            Get
                Return Me.new_partidField
            End Get
            Set
                Me.new_partidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Key-typed member of this class; renaming the property would change the element name
        ''' it reads and writes.
        ''' </summary>
        Public Property new_partrequestid() As Key
            Get
                Return Me.new_partrequestidField
            End Get
            Set
                Me.new_partrequestidField = value
            End Set
        End Property
        
        Public Property new_priority() As Picklist
            Get
                Return Me.new_priorityField
            End Get
            Set
                Me.new_priorityField = value
            End Set
        End Property
        
        Public Property new_siteid() As Lookup
            Get
                Return Me.new_siteidField
            End Get
            Set
                Me.new_siteidField = value
            End Set
        End Property
        
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts only New_PartRequestStateInfo, which carries the attribute and text of the
        ''' statecode element.
        ''' </summary>
        Public Property statecode() As New_PartRequestStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds New_PartRequestState as element text, with formattedvalue as an optional attribute.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_PartRequestStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_PartRequestState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_PartRequestState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The other small record class: new_name and its own Key, new_netdocid, plus the shared audit,
    ''' owner and state members.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_netdoc
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private new_nameField As String
        
        ''' <summary>
        ''' The only Key field in this class, returned unchanged by new_netdocid.
        ''' </summary>
        Private new_netdocidField As Key
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_NetDocStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' Public parameterless constructor used by the XmlSerializer during deserialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML when Nothing; otherwise written as new_name element text.
        ''' </summary>
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        Public Property new_netdocid() As Key
            Get
                Return Me.new_netdocidField
            End Get
            Set
                Me.new_netdocidField = value
            End Set
        End Property
        
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed New_NetDocStateInfo, so another record's state holder cannot be assigned.
        ''' </summary>
        Public Property statecode() As New_NetDocStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' State holder for new_netdoc. Its attribute and text map to formattedvalue and Value as in
    ''' the other StateInfo classes.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_NetDocStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_NetDocState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_NetDocState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has two similarly named members: new_lawinterestid is a Lookup, while new_lawinterestsid is
    ''' this class's Key. They are distinct elements, and each holds its own value.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_lawinterests
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Free-text field with no link to the new_interestid Lookup beside it.
        ''' </summary>
        Private new_areaofinterestField As String
        
        Private new_interestidField As Lookup
        
        ''' <summary>
        ''' Lookup-typed. Do not confuse it with the Key-typed new_lawinterestsidField just below;
        ''' assigning one never sets the other.
        ''' </summary>
        Private new_lawinterestidField As Lookup
        
        ''' <summary>
        ''' The Key member of this class; its name differs from the Lookup above only by the letter
        ''' s.
        ''' </summary>
        Private new_lawinterestsidField As Key
        
        ''' <summary>
        ''' Picklist stored without validation; any object, or none, is accepted.
        ''' </summary>
        Private new_typeField As Picklist
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_LawInterestsStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' Required so the XmlSerializer can create this record before filling its properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property new_areaofinterest() As String
            Get
                Return Me.new_areaofinterestField
            End Get
            Set
                Me.new_areaofinterestField = value
            End Set
        End Property
        
        Public Property new_interestid() As Lookup
            Get
                Return Me.new_interestidField
            End Get
            Set
                Me.new_interestidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name new_lawinterestid, with no s before id; elements named new_lawinterestsid
        ''' map to the Key property instead.
        ''' </summary>
        Public Property new_lawinterestid() As Lookup
            Get
                Return Me.new_lawinterestidField
            End Get
            Set
                Me.new_lawinterestidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name new_lawinterestsid; keep the spelling of both properties distinct, or the
        ''' serializer cannot map the two elements separately.
        ''' </summary>
        Public Property new_lawinterestsid() As Key
            Get
                Return Me.new_lawinterestsidField
            End Get
            Set
                Me.new_lawinterestsidField = value
            End Set
        End Property
        
        Public Property new_type() As Picklist
            Get
                Return Me.new_typeField
            End Get
            Set
                Me.new_typeField = value
            End Set
        End Property
        
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only New_LawInterestsStateInfo can be assigned; statuscode below uses the shared Status
        ''' type.
        ''' </summary>
        Public Property statecode() As New_LawInterestsStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Final StateInfo class. It pairs New_LawInterestsState with an optional formattedvalue
    ''' attribute on the statecode element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_LawInterestsStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_LawInterestsState
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Becomes the formattedvalue attribute; if it is Nothing the attribute is left out and
        ''' Value alone is written.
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
        ''' Written as the text of the statecode element; because of XmlText, the name Value does
        ''' not appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_LawInterestsState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
End Namespace

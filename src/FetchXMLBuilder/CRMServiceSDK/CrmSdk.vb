' Declares the data classes that carry CRM entity records, and their state codes, between XML and
' .NET code. Each entity class derives from BusinessEntity and keeps every column in a private
' backing field behind a get/set property. The accessors store and return values unchanged, with
' no validation, no defaults and no rule linking one column to another. XmlSerializer maps each
' public property to a child element with the same name, except where XmlAttribute, XmlText,
' XmlElement or XmlArrayItem attributes change the mapping. The small StateInfo classes let one
' statecode element carry both the state value and its display text.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' XmlTypeAttribute puts the type in the namespace it names, so XmlSerializer writes the type
    ''' there and expects it there. Serializable also allows runtime serialization of the private
    ''' fields. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") opens the class in the code editor rather than a designer. Every
    ''' class in this file carries this same attribute block. No class declares a constructor, so
    ''' each keeps the implicit parameterless one that XmlSerializer needs to create instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_attributes
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Backing fields are read and written only through their properties. Runtime serialization
        ''' stores these private fields, so renaming one changes that stored form. XML element names
        ''' come from the property names instead.
        ''' </summary>
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' This is the one Key-typed column of this class. Every entity class in this file has
        ''' exactly one Key-typed property, and it is not always named after its class.
        ''' </summary>
        Private new_attributesidField As Key
        
        Private new_nameField As String
        
        ''' <summary>
        ''' This Picklist and new_type below are separate fields. The class does not check which
        ''' values either one holds.
        ''' </summary>
        Private new_productattributesField As Picklist
        
        Private new_productidField As Lookup
        
        Private new_typeField As Picklist
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        ''' <summary>
        ''' The state is held in the entity-specific New_AttributesStateInfo wrapper, while
        ''' statuscode uses the shared Status type. They are two independent fields, and nothing
        ''' here keeps them consistent.
        ''' </summary>
        Private statecodeField As New_AttributesStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' The property name becomes the XML element name. Renaming a property therefore changes
        ''' what is written and what is read back, while renaming its backing field does not affect
        ''' the XML.
        ''' </summary>
        Public Property createdby() As Lookup
            Get
                ' Getters return the stored reference as it is. A property that was never set
                ' gives Nothing, and no default object is created on read.
                Return Me.createdbyField
            End Get
            Set
                ' Setters store whatever is passed, including Nothing, with no check and no change
                ' notification.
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
        
        Public Property new_attributesid() As Key
            Get
                Return Me.new_attributesidField
            End Get
            Set
                Me.new_attributesidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a String, Nothing leaves the element out when serializing, but an empty string still
        ''' writes an empty new_name element.
        ''' </summary>
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        Public Property new_productattributes() As Picklist
            Get
                Return Me.new_productattributesField
            End Get
            Set
                Me.new_productattributesField = value
            End Set
        End Property
        
        Public Property new_productid() As Lookup
            Get
                Return Me.new_productidField
            End Get
            Set
                Me.new_productidField = value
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
        
        ''' <summary>
        ''' Owner is a different type from the Lookup used by createdby, modifiedby and
        ''' owningbusinessunit. A value of one type cannot be assigned to the other property as is.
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
        ''' This serializes as a statecode element that carries formattedvalue as an attribute and
        ''' the state value as text. Leaving the property Nothing leaves out the whole element.
        ''' </summary>
        Public Property statecode() As New_AttributesStateInfo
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
    ''' Pairs a state value with an optional display string, so one XML element can hold both: the
    ''' value as the element text and formattedvalue as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_AttributesStateInfo
        
        ''' <summary>
        ''' If formattedvalue is left Nothing, no formattedvalue attribute is written.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' This is typed New_AttributesState. The class accepts any value of that type and never
        ''' compares it with formattedvalue.
        ''' </summary>
        Private valueField As New_AttributesState
        
        ''' <summary>
        ''' XmlAttribute places this member on the enclosing element as an attribute instead of
        ''' writing a child element.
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
        ''' XmlText makes Value the element's text content. XmlSerializer allows at most one XmlText
        ''' member per class, so adding a second one here would make it reject the type.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_AttributesState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same audit, owner, state and status columns as new_attributes, plus two CrmBoolean
    ''' flags, a date, a contact Lookup and free-text columns. new_attended1 is the only property
    ''' whose element name differs from its property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class new_attended
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Backing field for new_attended1, which is written and read under the element name
        ''' new_attended.
        ''' </summary>
        Private new_attended1Field As CrmBoolean
        
        Private new_attendedidField As Key
        
        Private new_contactidField As Lookup
        
        Private new_dateField As CrmDateTime
        
        ''' <summary>
        ''' The spelling new_desctpoics is part of the XML contract, because the element name is
        ''' taken from the property. Renaming the property changes the element written and expected.
        ''' </summary>
        Private new_desctpoicsField As String
        
        ''' <summary>
        ''' new_invited and new_attended1 are independent CrmBoolean fields, and nothing here
        ''' relates one to the other.
        ''' </summary>
        Private new_invitedField As CrmBoolean
        
        Private new_locationField As String
        
        Private new_nameField As String
        
        Private new_typeField As Picklist
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        ''' <summary>
        ''' Each entity has its own state wrapper type. New_AttendedStateInfo and
        ''' New_AttributesStateInfo are separate classes with no shared base shown, so they cannot
        ''' be swapped.
        ''' </summary>
        Private statecodeField As New_AttendedStateInfo
        
        Private statuscodeField As Status
        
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
        ''' XmlElement maps this property to the element name new_attended, the same text as the
        ''' class name. Code uses new_attended1 while the XML uses new_attended. Without this
        ''' attribute, the element would be written as new_attended1 and an incoming new_attended
        ''' element would not be read into it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("new_attended")>  _
        Public Property new_attended1() As CrmBoolean
            Get
                Return Me.new_attended1Field
            End Get
            Set
                Me.new_attended1Field = value
            End Set
        End Property
        
        Public Property new_attendedid() As Key
            Get
                Return Me.new_attendedidField
            End Get
            Set
                Me.new_attendedidField = value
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
        ''' new_date is a CrmDateTime kept separate from createdon and modifiedon. Setting it does
        ''' not touch the audit dates.
        ''' </summary>
        Public Property new_date() As CrmDateTime
            Get
                Return Me.new_dateField
            End Get
            Set
                Me.new_dateField = value
            End Set
        End Property
        
        Public Property new_desctpoics() As String
            Get
                Return Me.new_desctpoicsField
            End Get
            Set
                Me.new_desctpoicsField = value
            End Set
        End Property
        
        Public Property new_invited() As CrmBoolean
            Get
                Return Me.new_invitedField
            End Get
            Set
                Me.new_invitedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' new_location is free text with no length or format check. A value of Nothing leaves out
        ''' the element, and an empty string writes an empty element.
        ''' </summary>
        Public Property new_location() As String
            Get
                Return Me.new_locationField
            End Get
            Set
                Me.new_locationField = value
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
        ''' new_type here is a different property from new_attributes.new_type, even though both are
        ''' Picklist-typed and share a name. The two classes share no member declarations.
        ''' </summary>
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
        ''' This returns the wrapper reference itself, so changing its Value or formattedvalue after
        ''' reading it changes this record's state as well.
        ''' </summary>
        Public Property statecode() As New_AttendedStateInfo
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class New_AttendedStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_AttendedState
        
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
        Public Property Value() As New_AttendedState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one money value per month in twelve separate CrmMoney columns, along with an effective
    ''' date, a fiscal period type number, and Lookups to a business unit and a salesperson. Unlike
    ''' the other entity classes, it has no owner, state or status columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class monthlyfiscalcalendar
        Inherits BusinessEntity
        
        Private businessunitidField As Lookup
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private effectiveonField As CrmDateTime
        
        ''' <summary>
        ''' fiscalperiodtype is a bare CrmNumber. The class does not tie its value to how many of
        ''' the month columns are filled.
        ''' </summary>
        Private fiscalperiodtypeField As CrmNumber
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' The month fields are declared in text order, so month10 to month12 come between month1
        ''' and month2. Find them by name, not by position. Each one is independent and may be
        ''' Nothing.
        ''' </summary>
        Private month1Field As CrmMoney
        
        Private month10Field As CrmMoney
        
        Private month11Field As CrmMoney
        
        Private month12Field As CrmMoney
        
        Private month2Field As CrmMoney
        
        Private month3Field As CrmMoney
        
        Private month4Field As CrmMoney
        
        Private month5Field As CrmMoney
        
        Private month6Field As CrmMoney
        
        Private month7Field As CrmMoney
        
        Private month8Field As CrmMoney
        
        Private month9Field As CrmMoney
        
        ''' <summary>
        ''' The salesperson is a Lookup. Nothing here checks it against businessunitid.
        ''' </summary>
        Private salespersonidField As Lookup
        
        Private userfiscalcalendaridField As Key
        
        Public Property businessunitid() As Lookup
            Get
                Return Me.businessunitidField
            End Get
            Set
                Me.businessunitidField = value
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' effectiveon is stored as given and is not derived from createdon or from any month
        ''' column.
        ''' </summary>
        Public Property effectiveon() As CrmDateTime
            Get
                Return Me.effectiveonField
            End Get
            Set
                Me.effectiveonField = value
            End Set
        End Property
        
        Public Property fiscalperiodtype() As CrmNumber
            Get
                Return Me.fiscalperiodtypeField
            End Get
            Set
                Me.fiscalperiodtypeField = value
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
        ''' Each monthN property maps to its own monthN element. There is no array or indexer, so
        ''' code that totals a year must read all twelve properties and treat Nothing as missing.
        ''' For example, month1 = 100, month2 = Nothing and month3 = 50 give a total of 150 only if
        ''' the Nothing is skipped.
        ''' </summary>
        Public Property month1() As CrmMoney
            Get
                Return Me.month1Field
            End Get
            Set
                Me.month1Field = value
            End Set
        End Property
        
        Public Property month10() As CrmMoney
            Get
                Return Me.month10Field
            End Get
            Set
                Me.month10Field = value
            End Set
        End Property
        
        Public Property month11() As CrmMoney
            Get
                Return Me.month11Field
            End Get
            Set
                Me.month11Field = value
            End Set
        End Property
        
        Public Property month12() As CrmMoney
            Get
                Return Me.month12Field
            End Get
            Set
                Me.month12Field = value
            End Set
        End Property
        
        Public Property month2() As CrmMoney
            Get
                Return Me.month2Field
            End Get
            Set
                Me.month2Field = value
            End Set
        End Property
        
        Public Property month3() As CrmMoney
            Get
                Return Me.month3Field
            End Get
            Set
                Me.month3Field = value
            End Set
        End Property
        
        Public Property month4() As CrmMoney
            Get
                Return Me.month4Field
            End Get
            Set
                Me.month4Field = value
            End Set
        End Property
        
        Public Property month5() As CrmMoney
            Get
                Return Me.month5Field
            End Get
            Set
                Me.month5Field = value
            End Set
        End Property
        
        Public Property month6() As CrmMoney
            Get
                Return Me.month6Field
            End Get
            Set
                Me.month6Field = value
            End Set
        End Property
        
        Public Property month7() As CrmMoney
            Get
                Return Me.month7Field
            End Get
            Set
                Me.month7Field = value
            End Set
        End Property
        
        Public Property month8() As CrmMoney
            Get
                Return Me.month8Field
            End Get
            Set
                Me.month8Field = value
            End Set
        End Property
        
        Public Property month9() As CrmMoney
            Get
                Return Me.month9Field
            End Get
            Set
                Me.month9Field = value
            End Set
        End Property
        
        Public Property salespersonid() As Lookup
            Get
                Return Me.salespersonidField
            End Get
            Set
                Me.salespersonidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Key column here is userfiscalcalendarid, not a name built from
        ''' monthlyfiscalcalendar. Code that derives the identifier name from the class name would
        ''' not find it.
        ''' </summary>
        Public Property userfiscalcalendarid() As Key
            Get
                Return Me.userfiscalcalendaridField
            End Get
            Set
                Me.userfiscalcalendaridField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a listid Lookup, an entityid Lookup with a separate entitytype string, and audit
    ''' columns. Its owning business unit and owning user are UniqueIdentifier values rather than
    ''' Lookup or Owner, and it has no state or status columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class listmember
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private entityidField As Lookup
        
        ''' <summary>
        ''' entitytype is a free String next to entityid. Nothing here checks that the two describe
        ''' the same record.
        ''' </summary>
        Private entitytypeField As String
        
        Private listidField As Lookup
        
        Private listmemberidField As Key
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Here owningbusinessunit is a UniqueIdentifier, while list, letter and the custom
        ''' entities type it as Lookup. A value read from one of those classes is of a different
        ''' type and cannot be assigned here directly.
        ''' </summary>
        Private owningbusinessunitField As UniqueIdentifier
        
        Private owninguserField As UniqueIdentifier
        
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
        
        ''' <summary>
        ''' entityid is a Lookup like listid, but the two properties are independent. Setting one
        ''' never fills the other.
        ''' </summary>
        Public Property entityid() As Lookup
            Get
                Return Me.entityidField
            End Get
            Set
                Me.entityidField = value
            End Set
        End Property
        
        Public Property entitytype() As String
            Get
                Return Me.entitytypeField
            End Get
            Set
                Me.entitytypeField = value
            End Set
        End Property
        
        Public Property listid() As Lookup
            Get
                Return Me.listidField
            End Get
            Set
                Me.listidField = value
            End Set
        End Property
        
        Public Property listmemberid() As Key
            Get
                Return Me.listmemberidField
            End Get
            Set
                Me.listmemberidField = value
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
        
        Public Property owningbusinessunit() As UniqueIdentifier
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' owninguser is held as a UniqueIdentifier rather than the Owner type used by ownerid
        ''' elsewhere in this file.
        ''' </summary>
        Public Property owninguser() As UniqueIdentifier
            Get
                Return Me.owninguserField
            End Get
            Set
                Me.owninguserField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a list with name, description, purpose and source text, a cost, member count and
    ''' type, two option flags, a lock flag, a last-used date, and the usual audit, owner, state and
    ''' status columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class list
        Inherits BusinessEntity
        
        Private costField As CrmMoney
        
        Private createdbyField As Lookup
        
        Private createdfromcodeField As Picklist
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        ''' <summary>
        ''' donotsendonoptout and ignoreinactivelistmembers are independent CrmBoolean fields. The
        ''' class applies neither flag to anything itself.
        ''' </summary>
        Private donotsendonoptoutField As CrmBoolean
        
        Private ignoreinactivelistmembersField As CrmBoolean
        
        Private lastusedonField As CrmDateTime
        
        Private listidField As Key
        
        Private listnameField As String
        
        Private lockstatusField As CrmBoolean
        
        ''' <summary>
        ''' membercount is stored as given. Nothing in this class counts listmember records, so the
        ''' value is only as current as whatever last set it.
        ''' </summary>
        Private membercountField As CrmNumber
        
        ''' <summary>
        ''' membertype is a CrmNumber, unlike createdfromcode, which is a Picklist, so any number is
        ''' accepted here.
        ''' </summary>
        Private membertypeField As CrmNumber
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' new_sourcecode and source are separate String columns. Setting one does not affect the
        ''' other.
        ''' </summary>
        Private new_sourcecodeField As String
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private purposeField As String
        
        Private sourceField As String
        
        Private statecodeField As ListStateInfo
        
        Private statuscodeField As Status
        
        Public Property cost() As CrmMoney
            Get
                Return Me.costField
            End Get
            Set
                Me.costField = value
            End Set
        End Property
        
        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        Public Property createdfromcode() As Picklist
            Get
                Return Me.createdfromcodeField
            End Get
            Set
                Me.createdfromcodeField = value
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
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property donotsendonoptout() As CrmBoolean
            Get
                Return Me.donotsendonoptoutField
            End Get
            Set
                Me.donotsendonoptoutField = value
            End Set
        End Property
        
        Public Property ignoreinactivelistmembers() As CrmBoolean
            Get
                Return Me.ignoreinactivelistmembersField
            End Get
            Set
                Me.ignoreinactivelistmembersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' lastusedon is a CrmDateTime that no code here updates when the list is read or changed.
        ''' </summary>
        Public Property lastusedon() As CrmDateTime
            Get
                Return Me.lastusedonField
            End Get
            Set
                Me.lastusedonField = value
            End Set
        End Property
        
        Public Property listid() As Key
            Get
                Return Me.listidField
            End Get
            Set
                Me.listidField = value
            End Set
        End Property
        
        Public Property listname() As String
            Get
                Return Me.listnameField
            End Get
            Set
                Me.listnameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' lockstatus is only a stored flag. The setters of this class do not check it, so a locked
        ''' list can still have every property changed in memory.
        ''' </summary>
        Public Property lockstatus() As CrmBoolean
            Get
                Return Me.lockstatusField
            End Get
            Set
                Me.lockstatusField = value
            End Set
        End Property
        
        Public Property membercount() As CrmNumber
            Get
                Return Me.membercountField
            End Get
            Set
                Me.membercountField = value
            End Set
        End Property
        
        Public Property membertype() As CrmNumber
            Get
                Return Me.membertypeField
            End Get
            Set
                Me.membertypeField = value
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
        
        Public Property new_sourcecode() As String
            Get
                Return Me.new_sourcecodeField
            End Get
            Set
                Me.new_sourcecodeField = value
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
        
        Public Property purpose() As String
            Get
                Return Me.purposeField
            End Get
            Set
                Me.purposeField = value
            End Set
        End Property
        
        Public Property source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' statecode uses the list-specific ListStateInfo, while statuscode below uses the shared
        ''' Status type.
        ''' </summary>
        Public Property statecode() As ListStateInfo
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
    ''' Has the same shape as the other StateInfo wrappers, but with a ListState value, and it is
    ''' used by list.statecode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ListStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As ListState
        
        ''' <summary>
        ''' formattedvalue is written as an attribute of the statecode element, so it appears only
        ''' when it is not Nothing.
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
        ''' Value is the text content of the statecode element. Only one XmlText member is allowed
        ''' in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ListState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A small record with an install date, a license key string, a type held as a
    ''' UniqueIdentifier, and an organization Lookup. It has no created, modified, owner, state or
    ''' status columns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class license
        Inherits BusinessEntity
        
        Private installedonField As CrmDateTime
        
        Private licenseidField As Key
        
        Private licensekeyField As String
        
        ''' <summary>
        ''' licensetype is a UniqueIdentifier rather than a Picklist, so it carries an identifier
        ''' and not an option code.
        ''' </summary>
        Private licensetypeField As UniqueIdentifier
        
        Private organizationidField As Lookup
        
        Public Property installedon() As CrmDateTime
            Get
                Return Me.installedonField
            End Get
            Set
                Me.installedonField = value
            End Set
        End Property
        
        Public Property licenseid() As Key
            Get
                Return Me.licenseidField
            End Get
            Set
                Me.licenseidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' licensekey is a plain String written as ordinary element text, like every other String
        ''' column in this file.
        ''' </summary>
        Public Property licensekey() As String
            Get
                Return Me.licensekeyField
            End Get
            Set
                Me.licensekeyField = value
            End Set
        End Property
        
        Public Property licensetype() As UniqueIdentifier
            Get
                Return Me.licensetypeField
            End Get
            Set
                Me.licensetypeField = value
            End Set
        End Property
        
        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set
                Me.organizationidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An activity record with scheduled and actual start, end and duration, text columns, a
    ''' regarding Lookup, and four activityparty arrays for from, to, cc and bcc. Its Key is
    ''' activityid, not a letter-named column.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class letter
        Inherits BusinessEntity
        
        Private activityidField As Key
        
        ''' <summary>
        ''' actualdurationminutes is stored separately from actualstart and actualend, and nothing
        ''' computes it from them. For example, actualstart 09:00 and actualend 10:30 leave this
        ''' value unchanged unless it is set to 90.
        ''' </summary>
        Private actualdurationminutesField As CrmNumber
        
        Private actualendField As CrmDateTime
        
        Private actualstartField As CrmDateTime
        
        Private addressField As String
        
        ''' <summary>
        ''' The array fields keep the caller's array reference itself, because the setter does not
        ''' copy it. Changing that array's elements after the assignment changes this letter too.
        ''' </summary>
        Private bccField() As activityparty
        
        Private categoryField As String
        
        Private ccField() As activityparty
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        ''' <summary>
        ''' directioncode is a CrmBoolean with no rule tying it to which party arrays are filled.
        ''' </summary>
        Private directioncodeField As CrmBoolean
        
        Private fromField() As activityparty
        
        Private isbilledField As CrmBoolean
        
        Private isworkflowcreatedField As CrmBoolean
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private prioritycodeField As Picklist
        
        Private regardingobjectidField As Lookup
        
        ''' <summary>
        ''' scheduleddurationminutes is likewise independent of scheduledstart and scheduledend. All
        ''' three must be set together to stay consistent.
        ''' </summary>
        Private scheduleddurationminutesField As CrmNumber
        
        Private scheduledendField As CrmDateTime
        
        Private scheduledstartField As CrmDateTime
        
        Private serviceidField As Lookup
        
        ''' <summary>
        ''' LetterStateInfo is the letter-specific state wrapper. Its Value type, LetterState,
        ''' differs from the state types of the other entities.
        ''' </summary>
        Private statecodeField As LetterStateInfo
        
        Private statuscodeField As Status
        
        Private subcategoryField As String
        
        Private subjectField As String
        
        Private toField() As activityparty
        
        Public Property activityid() As Key
            Get
                Return Me.activityidField
            End Get
            Set
                Me.activityidField = value
            End Set
        End Property
        
        Public Property actualdurationminutes() As CrmNumber
            Get
                Return Me.actualdurationminutesField
            End Get
            Set
                Me.actualdurationminutesField = value
            End Set
        End Property
        
        Public Property actualend() As CrmDateTime
            Get
                Return Me.actualendField
            End Get
            Set
                Me.actualendField = value
            End Set
        End Property
        
        Public Property actualstart() As CrmDateTime
            Get
                Return Me.actualstartField
            End Get
            Set
                Me.actualstartField = value
            End Set
        End Property
        
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem with IsNullable false writes the array as a bcc element that wraps one
        ''' activityparty child per entry. A Nothing entry is skipped, so an array of three parties
        ''' with a Nothing in the middle serializes as two children. A Nothing array leaves out bcc
        ''' entirely, while an empty array writes an empty bcc element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property bcc() As activityparty()
            Get
                Return Me.bccField
            End Get
            Set
                Me.bccField = value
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
        
        ''' <summary>
        ''' cc uses the same wrapper-and-items mapping as bcc, with the wrapper element named cc.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property cc() As activityparty()
            Get
                Return Me.ccField
            End Get
            Set
                Me.ccField = value
            End Set
        End Property
        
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
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property directioncode() As CrmBoolean
            Get
                Return Me.directioncodeField
            End Get
            Set
                Me.directioncodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' from needs no brackets as a VB identifier. It serializes as a from element with the same
        ''' item rules as bcc.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property from() As activityparty()
            Get
                Return Me.fromField
            End Get
            Set
                Me.fromField = value
            End Set
        End Property
        
        Public Property isbilled() As CrmBoolean
            Get
                Return Me.isbilledField
            End Get
            Set
                Me.isbilledField = value
            End Set
        End Property
        
        Public Property isworkflowcreated() As CrmBoolean
            Get
                Return Me.isworkflowcreatedField
            End Get
            Set
                Me.isworkflowcreatedField = value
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
        
        Public Property prioritycode() As Picklist
            Get
                Return Me.prioritycodeField
            End Get
            Set
                Me.prioritycodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' regardingobjectid is a single Lookup. The class does not restrict which kind of record
        ''' it points to.
        ''' </summary>
        Public Property regardingobjectid() As Lookup
            Get
                Return Me.regardingobjectidField
            End Get
            Set
                Me.regardingobjectidField = value
            End Set
        End Property
        
        Public Property scheduleddurationminutes() As CrmNumber
            Get
                Return Me.scheduleddurationminutesField
            End Get
            Set
                Me.scheduleddurationminutesField = value
            End Set
        End Property
        
        Public Property scheduledend() As CrmDateTime
            Get
                Return Me.scheduledendField
            End Get
            Set
                Me.scheduledendField = value
            End Set
        End Property
        
        Public Property scheduledstart() As CrmDateTime
            Get
                Return Me.scheduledstartField
            End Get
            Set
                Me.scheduledstartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' serviceid is an independent Lookup, and nothing here links it to the scheduled times.
        ''' </summary>
        Public Property serviceid() As Lookup
            Get
                Return Me.serviceidField
            End Get
            Set
                Me.serviceidField = value
            End Set
        End Property
        
        Public Property statecode() As LetterStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' statuscode is separate from statecode, and this class never checks that the two agree.
        ''' </summary>
        Public Property statuscode() As Status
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
        
        ''' <summary>
        ''' subject is a free String. Like the other text columns, it is stored without trimming or
        ''' a length check.
        ''' </summary>
        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' To is a VB keyword, so the property is declared with brackets. The brackets only escape
        ''' the keyword, and the member and its serialized element are both named to, with the same
        ''' item rules as bcc.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property [to]() As activityparty()
            Get
                ' This returns the stored array reference, or Nothing if no recipients were
                ' assigned. Callers must check for Nothing before reading Length or looping.
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The state wrapper for letter.statecode, with formattedvalue as an attribute and a
    ''' LetterState value as the element text, like the other StateInfo classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class LetterStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As LetterState
        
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
        ''' Value holds the LetterState as element text. Only one XmlText member is allowed in this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As LetterState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace

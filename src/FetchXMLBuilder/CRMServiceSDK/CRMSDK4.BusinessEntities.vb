' Defines the data classes that carry several custom record types to and from the CRM 2006 web
' service, with one small wrapper class per record type for its state. Each record class inherits
' BusinessEntity and keeps typed values in private fields behind plain get/set properties, with no
' logic of its own. XmlSerializer maps the public properties to child elements in the web-service
' namespace. Every record type shares the audit, owner, state and status members and adds a few of
' its own, and its statecode property holds the matching StateInfo wrapper. No call order is
' needed: an instance starts empty and is filled either by setting properties or by
' deserialization.
Option Strict Off
Option Explicit On


Namespace FetchXMLBuilder.CRMServiceSDK
	
	''' <summary>
	''' Record type with two CrmNumber counts, new_good and new_bad, beside free-text location and
	''' description strings and a Lookup in new_partnoid. XmlType places the type name in the
	''' web-service namespace when XmlSerializer reads or writes it. DebuggerStepThrough makes the
	''' debugger step over these accessors instead of into them. DesignerCategory("code") keeps
	''' Visual Studio in code view for this file.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_inventory
		Inherits BusinessEntity
		
		''' <summary>
		''' Backing field for createdby. XmlSerializer ignores private fields, so only the property
		''' name reaches the XML and a backing field can be renamed without changing the output.
		''' </summary>
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_badField As CrmNumber
		
		Private new_descriptionField As String
		
		Private new_goodField As CrmNumber
		
		''' <summary>
		''' This is the class's only member typed Key; all its other reference-like members use
		''' Lookup or Owner.
		''' </summary>
		Private new_inventoryidField As Key
		
		Private new_locationField As String
		
		Private new_nameField As String
		
		Private new_partnoidField As Lookup
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		''' <summary>
		''' Holds a wrapper object rather than a bare value, so one statecode carries both the state
		''' and its display text.
		''' </summary>
		Private statecodeField As New_InventoryStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' XmlSerializer needs this public parameterless constructor to create instances while
		''' reading. It leaves every field Nothing, so a new instance writes none of this class's
		''' child elements until properties are set.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Setters store the given value without checks. A property left as Nothing is omitted by
		''' XmlSerializer, so an unset or cleared property sends no element at all.
		''' </summary>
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
		''' Public property names become XML element names. Renaming new_bad, or changing its case,
		''' therefore changes the element that is read and written.
		''' </summary>
		Public Property new_bad() As CrmNumber
			Get
				Return Me.new_badField
			End Get
			Set
				Me.new_badField = value
			End Set
		End Property
		
		''' <summary>
		''' An empty string still writes an empty element, while Nothing writes none. Callers
		''' building a record should not treat the two as the same.
		''' </summary>
		Public Property new_description() As String
			Get
				Return Me.new_descriptionField
			End Get
			Set
				Me.new_descriptionField = value
			End Set
		End Property
		
		Public Property new_good() As CrmNumber
			Get
				Return Me.new_goodField
			End Get
			Set
				Me.new_goodField = value
			End Set
		End Property
		
		Public Property new_inventoryid() As Key
			Get
				Return Me.new_inventoryidField
			End Get
			Set
				Me.new_inventoryidField = value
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
		
		Public Property new_name() As String
			Get
				Return Me.new_nameField
			End Get
			Set
				Me.new_nameField = value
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
		''' Typed as the wrapper class declared next. Its Value and formattedvalue are nested inside
		''' the statecode element.
		''' </summary>
		Public Property statecode() As New_InventoryStateInfo
			Get
				Return Me.statecodeField
			End Get
			Set
				Me.statecodeField = value
			End Set
		End Property
		
		''' <summary>
		''' Uses the shared Status type rather than a per-record wrapper; in this class only the
		''' state has a record-specific type.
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
	''' State wrapper for new_inventory. XmlSerializer writes it as one element: formattedvalue
	''' becomes an attribute and Value becomes the element's own text.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_InventoryStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_InventoryState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' XmlAttribute maps this property to an attribute of the state element rather than a child
		''' element. When it is Nothing, the attribute is left out.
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
		''' XmlText writes this value as the element's text content. XmlSerializer allows only one
		''' XmlText member per type, so no second text member can be added here.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_InventoryState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Record type with one Picklist, new_type, and a name string. Apart from those and its Key
	''' member, it has only the common audit, owner, state and status members.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_interests
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_interestsidField As Key
		
		Private new_nameField As String
		
		Private new_typeField As Picklist
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_InterestsStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' MyBase.New runs BusinessEntity's parameterless constructor first. This class adds no
		''' initialization, so all of its own properties start as Nothing.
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
		
		Public Property new_interestsid() As Key
			Get
				Return Me.new_interestsidField
			End Get
			Set
				Me.new_interestsidField = value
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
		''' Any Picklist, including Nothing, is stored as given; no option value is checked here.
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
		''' Assigning another record's wrapper type here is rejected by the compiler. With Option
		''' Strict Off, however, a value typed Object is checked only at run time and fails then
		''' with an invalid cast.
		''' </summary>
		Public Property statecode() As New_InterestsStateInfo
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
	''' Same shape as the other state wrappers, differing only in the type of Value. The wrappers
	''' share no base type other than Object, so code that handles several record types cannot reach
	''' their state through a common type here.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_InterestsStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_InterestsState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Nothing here keeps formattedvalue in step with Value. Changing Value alone leaves the
		''' old display text in place.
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
		''' Written as the text of the statecode element, so a reader finds it between the element's
		''' tags rather than in a child element.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_InterestsState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Record type that refers to other records through the new_contractid, new_productid and
	''' new_siteid Lookups. It keeps install, model and serial numbers and a quantity as strings,
	''' and a warranty-expiry CrmDateTime.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_installedproduct
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_contractidField As Lookup
		
		Private new_installedproductidField As Key
		
		Private new_installprodnoField As String
		
		Private new_modelnoField As String
		
		Private new_nameField As String
		
		Private new_productidField As Lookup
		
		''' <summary>
		''' Declared as String, unlike the CrmNumber counts on new_inventory. The quantity is stored
		''' and sent as text, and any parsing is left to the caller.
		''' </summary>
		Private new_qtyField As String
		
		Private new_serialnoField As String
		
		Private new_siteidField As Lookup
		
		''' <summary>
		''' The only record-specific date in this class; it uses the same CrmDateTime type as the
		''' audit timestamps.
		''' </summary>
		Private new_warexpdateField As CrmDateTime
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_InstalledProductStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' Parameterless and empty, as XmlSerializer requires when it builds instances from
		''' incoming XML.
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
		
		Public Property new_contractid() As Lookup
			Get
				Return Me.new_contractidField
			End Get
			Set
				Me.new_contractidField = value
			End Set
		End Property
		
		Public Property new_installedproductid() As Key
			Get
				Return Me.new_installedproductidField
			End Get
			Set
				Me.new_installedproductidField = value
			End Set
		End Property
		
		Public Property new_installprodno() As String
			Get
				Return Me.new_installprodnoField
			End Get
			Set
				Me.new_installprodnoField = value
			End Set
		End Property
		
		Public Property new_modelno() As String
			Get
				Return Me.new_modelnoField
			End Get
			Set
				Me.new_modelnoField = value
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
		
		Public Property new_productid() As Lookup
			Get
				Return Me.new_productidField
			End Get
			Set
				Me.new_productidField = value
			End Set
		End Property
		
		''' <summary>
		''' With Option Strict Off, assigning the Integer 3 here is silently converted to the string
		''' "3". Assigning a value that is already Nothing stores Nothing and omits the element.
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
		
		Public Property new_siteid() As Lookup
			Get
				Return Me.new_siteidField
			End Get
			Set
				Me.new_siteidField = value
			End Set
		End Property
		
		''' <summary>
		''' Stored independently of createdon and modifiedon; no date comparison is made when it is
		''' set.
		''' </summary>
		Public Property new_warexpdate() As CrmDateTime
			Get
				Return Me.new_warexpdateField
			End Get
			Set
				Me.new_warexpdateField = value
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
		''' Expects New_InstalledProductStateInfo; a fresh instance has no wrapper until one is
		''' assigned, so callers must create it before setting its Value.
		''' </summary>
		Public Property statecode() As New_InstalledProductStateInfo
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
	''' State wrapper for new_installedproduct, serialized as a single element with an attribute for
	''' display text and its text for the state.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_InstalledProductStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_InstalledProductState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Kept as an attribute so the state element's text stays free for Value.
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
		''' The only XmlText member of this wrapper; its value forms the whole text content of the
		''' element.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_InstalledProductState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' The largest record type in this file, with 22 members. Besides the common members it has
	''' three CrmBoolean flags, three Picklists, a CrmNumber, the new_date and new_enddate dates,
	''' and the name, description and new_mslnotes strings.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_hcpcontact
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_contactidField As Lookup
		
		''' <summary>
		''' new_date and new_enddate are separate fields. Nothing here checks that the end date is
		''' not earlier than new_date.
		''' </summary>
		Private new_dateField As CrmDateTime
		
		Private new_descriptionField As String
		
		Private new_enddateField As CrmDateTime
		
		Private new_hcpcontactidField As Key
		
		Private new_materialField As Picklist
		
		Private new_mslnotesField As String
		
		Private new_nameField As String
		
		Private new_numberField As CrmNumber
		
		Private new_relationshipField As Picklist
		
		''' <summary>
		''' A CrmBoolean wrapper rather than a Boolean, so the flag can be absent. Nothing omits it
		''' from the XML, whereas XmlSerializer always writes a plain Boolean member.
		''' </summary>
		Private new_requestfilledField As CrmBoolean
		
		Private new_requestgeneratedField As CrmBoolean
		
		Private new_summaryentryField As CrmBoolean
		
		Private new_typeField As Picklist
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_HCPContactStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' Leaves all 22 fields as Nothing; only the properties a caller sets are serialized.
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
		
		Public Property new_contactid() As Lookup
			Get
				Return Me.new_contactidField
			End Get
			Set
				Me.new_contactidField = value
			End Set
		End Property
		
		Public Property new_date() As CrmDateTime
			Get
				Return Me.new_dateField
			End Get
			Set
				Me.new_dateField = value
			End Set
		End Property
		
		Public Property new_description() As String
			Get
				Return Me.new_descriptionField
			End Get
			Set
				Me.new_descriptionField = value
			End Set
		End Property
		
		Public Property new_enddate() As CrmDateTime
			Get
				Return Me.new_enddateField
			End Get
			Set
				Me.new_enddateField = value
			End Set
		End Property
		
		Public Property new_hcpcontactid() As Key
			Get
				Return Me.new_hcpcontactidField
			End Get
			Set
				Me.new_hcpcontactidField = value
			End Set
		End Property
		
		''' <summary>
		''' One of three independent Picklists on this class. Setting one does not affect
		''' new_relationship or new_type.
		''' </summary>
		Public Property new_material() As Picklist
			Get
				Return Me.new_materialField
			End Get
			Set
				Me.new_materialField = value
			End Set
		End Property
		
		Public Property new_mslnotes() As String
			Get
				Return Me.new_mslnotesField
			End Get
			Set
				Me.new_mslnotesField = value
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
		
		Public Property new_number() As CrmNumber
			Get
				Return Me.new_numberField
			End Get
			Set
				Me.new_numberField = value
			End Set
		End Property
		
		Public Property new_relationship() As Picklist
			Get
				Return Me.new_relationshipField
			End Get
			Set
				Me.new_relationshipField = value
			End Set
		End Property
		
		''' <summary>
		''' Setting new_requestfilled does not change new_requestgenerated or new_summaryentry; each
		''' flag is stored on its own.
		''' </summary>
		Public Property new_requestfilled() As CrmBoolean
			Get
				Return Me.new_requestfilledField
			End Get
			Set
				Me.new_requestfilledField = value
			End Set
		End Property
		
		Public Property new_requestgenerated() As CrmBoolean
			Get
				Return Me.new_requestgeneratedField
			End Get
			Set
				Me.new_requestgeneratedField = value
			End Set
		End Property
		
		Public Property new_summaryentry() As CrmBoolean
			Get
				Return Me.new_summaryentryField
			End Get
			Set
				Me.new_summaryentryField = value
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
		''' Holds New_HCPContactStateInfo. Like the other properties, it accepts Nothing, which
		''' drops the statecode element from the output.
		''' </summary>
		Public Property statecode() As New_HCPContactStateInfo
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
	''' State wrapper for new_hcpcontact, with the same attribute-plus-text layout as the other
	''' wrappers in this namespace.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_HCPContactStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_HCPContactState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Serialized as an attribute named formattedvalue, after the property, because
		''' XmlAttribute gives no other name.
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
		''' Element text of the state element; its type differs from the other wrappers' Value
		''' types, so values cannot be copied between them without conversion.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_HCPContactState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Small record type with a product name kept as plain text and a suggested date. Unlike
	''' new_campaignhistory, it names the product with a string rather than a Lookup.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_crosssellsuggestions
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_crosssellsuggestionsidField As Key
		
		Private new_productnameField As String
		
		Private new_suggesteddateField As CrmDateTime
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_CrossSellSuggestionsStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' Empty constructor required for deserialization; BusinessEntity's constructor runs
		''' through MyBase.New.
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
		
		Public Property new_crosssellsuggestionsid() As Key
			Get
				Return Me.new_crosssellsuggestionsidField
			End Get
			Set
				Me.new_crosssellsuggestionsidField = value
			End Set
		End Property
		
		''' <summary>
		''' Free text with no link to a product record; whatever string is assigned is sent
		''' unchanged.
		''' </summary>
		Public Property new_productname() As String
			Get
				Return Me.new_productnameField
			End Get
			Set
				Me.new_productnameField = value
			End Set
		End Property
		
		''' <summary>
		''' Like the other CrmDateTime members, it is omitted from the XML while it is Nothing.
		''' </summary>
		Public Property new_suggesteddate() As CrmDateTime
			Get
				Return Me.new_suggesteddateField
			End Get
			Set
				Me.new_suggesteddateField = value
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
		''' Holds New_CrossSellSuggestionsStateInfo; each record type in this file has its own state
		''' wrapper type.
		''' </summary>
		Public Property statecode() As New_CrossSellSuggestionsStateInfo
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
	''' State wrapper for new_crosssellsuggestions; formattedvalue goes to an attribute and Value to
	''' the element text.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_CrossSellSuggestionsStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_CrossSellSuggestionsState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Optional display text; Nothing omits the attribute entirely.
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
		''' The state value written as element text; reading the XML back sets it from that text.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_CrossSellSuggestionsState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Record type that refers to another record through the new_criterialistid Lookup. It keeps a
	''' Picklist, new_addremove, and a string, new_savedview.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_criteria
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		''' <summary>
		''' Picklist backing field; the class attaches no meaning to its value, and it is stored and
		''' sent as given.
		''' </summary>
		Private new_addremoveField As Picklist
		
		Private new_criteriaidField As Key
		
		Private new_criterialistidField As Lookup
		
		Private new_nameField As String
		
		''' <summary>
		''' Kept as a string; this class neither parses nor validates its contents.
		''' </summary>
		Private new_savedviewField As String
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_CriteriaStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' Creates an empty criteria record; new_criterialistid stays Nothing until a caller sets
		''' it.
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
		
		Public Property new_addremove() As Picklist
			Get
				Return Me.new_addremoveField
			End Get
			Set
				Me.new_addremoveField = value
			End Set
		End Property
		
		Public Property new_criteriaid() As Key
			Get
				Return Me.new_criteriaidField
			End Get
			Set
				Me.new_criteriaidField = value
			End Set
		End Property
		
		''' <summary>
		''' A Lookup, so the reference is sent in whatever form the Lookup object carries; this
		''' class adds no check that it is set.
		''' </summary>
		Public Property new_criterialistid() As Lookup
			Get
				Return Me.new_criterialistidField
			End Get
			Set
				Me.new_criterialistidField = value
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
		
		Public Property new_savedview() As String
			Get
				Return Me.new_savedviewField
			End Get
			Set
				Me.new_savedviewField = value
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
		''' Holds New_CriteriaStateInfo, whose Value is written as the statecode element's text.
		''' </summary>
		Public Property statecode() As New_CriteriaStateInfo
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
	''' State wrapper for new_criteria, laid out like the wrappers above.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_CriteriaStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_CriteriaState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Read from an attribute on the state element during deserialization; the attribute may be
		''' missing, and then the property stays Nothing.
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
		''' Text content of the statecode element; it shares its element with the formattedvalue
		''' attribute.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_CriteriaState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Record type that refers to a campaign, a contact and a product through three Lookups. It
	''' keeps a Picklist response together with sent and purchase dates.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_campaignhistory
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_campaignhistoryidField As Key
		
		Private new_campaignidField As Lookup
		
		Private new_contactidField As Lookup
		
		Private new_nameField As String
		
		Private new_productidField As Lookup
		
		''' <summary>
		''' Independent of new_sentdate; no order between the two dates is enforced when either is
		''' set.
		''' </summary>
		Private new_purchasedateField As CrmDateTime
		
		Private new_responseField As Picklist
		
		Private new_sentdateField As CrmDateTime
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_CampaignHistoryStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' Starts with all references, dates and the response unset.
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
		
		Public Property new_campaignhistoryid() As Key
			Get
				Return Me.new_campaignhistoryidField
			End Get
			Set
				Me.new_campaignhistoryidField = value
			End Set
		End Property
		
		Public Property new_campaignid() As Lookup
			Get
				Return Me.new_campaignidField
			End Get
			Set
				Me.new_campaignidField = value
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
		
		Public Property new_name() As String
			Get
				Return Me.new_nameField
			End Get
			Set
				Me.new_nameField = value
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
		
		Public Property new_purchasedate() As CrmDateTime
			Get
				Return Me.new_purchasedateField
			End Get
			Set
				Me.new_purchasedateField = value
			End Set
		End Property
		
		''' <summary>
		''' Stored as given; a Nothing response is omitted from the XML rather than sent as an empty
		''' value.
		''' </summary>
		Public Property new_response() As Picklist
			Get
				Return Me.new_responseField
			End Get
			Set
				Me.new_responseField = value
			End Set
		End Property
		
		Public Property new_sentdate() As CrmDateTime
			Get
				Return Me.new_sentdateField
			End Get
			Set
				Me.new_sentdateField = value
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
		''' Holds New_CampaignHistoryStateInfo; its status goes separately in statuscode.
		''' </summary>
		Public Property statecode() As New_CampaignHistoryStateInfo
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
	''' State wrapper for new_campaignhistory, serialized as one element with an attribute and text.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_CampaignHistoryStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_CampaignHistoryState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Display text that travels as an attribute next to the state value.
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
		''' Element text of statecode, filled from that text when the record is read.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_CampaignHistoryState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Record type with one contact Lookup, one date and a name, beside its Key and the common
	''' members.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class new_authored
		Inherits BusinessEntity
		
		Private createdbyField As Lookup
		
		Private createdonField As CrmDateTime
		
		Private modifiedbyField As Lookup
		
		Private modifiedonField As CrmDateTime
		
		Private new_authoredidField As Key
		
		''' <summary>
		''' Same property name as on new_hcpcontact and new_campaignhistory. The element name is the
		''' same across these types, but each class keeps its own field.
		''' </summary>
		Private new_contactidField As Lookup
		
		Private new_dateField As CrmDateTime
		
		Private new_nameField As String
		
		Private owneridField As Owner
		
		Private owningbusinessunitField As Lookup
		
		Private statecodeField As New_AuthoredStateInfo
		
		Private statuscodeField As Status
		
		''' <summary>
		''' Parameterless so XmlSerializer can create the record; all twelve fields start as
		''' Nothing.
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
		
		Public Property new_authoredid() As Key
			Get
				Return Me.new_authoredidField
			End Get
			Set
				Me.new_authoredidField = value
			End Set
		End Property
		
		''' <summary>
		''' Accepts any Lookup or Nothing without checks; Nothing leaves the element out.
		''' </summary>
		Public Property new_contactid() As Lookup
			Get
				Return Me.new_contactidField
			End Get
			Set
				Me.new_contactidField = value
			End Set
		End Property
		
		Public Property new_date() As CrmDateTime
			Get
				Return Me.new_dateField
			End Get
			Set
				Me.new_dateField = value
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
		''' Holds New_AuthoredStateInfo, declared at the end of the file.
		''' </summary>
		Public Property statecode() As New_AuthoredStateInfo
			Get
				Return Me.statecodeField
			End Get
			Set
				Me.statecodeField = value
			End Set
		End Property
		
		''' <summary>
		''' Uses the shared Status type, as every record type in this file does for statuscode.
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
	''' State wrapper for new_authored. Like every wrapper here, it has no base class beyond Object
	''' and exposes only formattedvalue and Value.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
	Public Class New_AuthoredStateInfo
		
		Private formattedvalueField As String
		
		Private valueField As New_AuthoredState
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Serialized as an attribute on the state element; it is not kept in step with Value.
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
		''' Written as the state element's text; it is this wrapper's only XmlText member.
		''' </summary>
		<System.Xml.Serialization.XmlTextAttribute()>  _
		Public Property Value() As New_AuthoredState
			Get
				Return Me.valueField
			End Get
			Set
				Me.valueField = value
			End Set
		End Property
	End Class
	
End Namespace

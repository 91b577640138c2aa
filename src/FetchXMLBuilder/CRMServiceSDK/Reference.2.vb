' Carries entity records, and the money wrapper they use, between the program and the web service
' as XML through XmlSerializer. Each class pairs a private backing field with a public read/write
' property. The serializer works on the properties, so with no name overrides a property name is
' also its XML element or attribute name. serviceappointment holds activityparty arrays and a
' ServiceAppointmentStateInfo, and semiannualfiscalcalendar and salesorderdetail hold CrmMoney
' amounts. No accessor here validates, converts or derives a value: what a caller assigns is
' stored and serialized as is.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' An appointment record with its times, parties, state and references to other records.
    ''' XmlType puts the type and its member elements in the service's schema namespace, which
    ''' incoming XML must match before the serializer fills these properties. Serializable opens the
    ''' fields to runtime serialization. DebuggerStepThrough makes the debugger step over the
    ''' accessors, and DesignerCategory("code") makes the IDE open the file as code rather than in a
    ''' component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class serviceappointment
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Backing store for activityid. XML is built from the public property, not this field.
        ''' Renaming the field therefore leaves the XML unchanged, but it does change the member
        ''' names that runtime serialization records because of the Serializable attribute.
        ''' </summary>
        Private activityidField As Key
        
        Private actualdurationminutesField As CrmNumber
        
        Private actualendField As CrmDateTime
        
        Private actualstartField As CrmDateTime
        
        Private categoryField As String
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        ''' <summary>
        ''' An array is a reference. The customers getter returns this same instance, so changing
        ''' one of its elements through the getter changes the entity without any setter call.
        ''' </summary>
        Private customersField() As activityparty
        
        Private descriptionField As String
        
        Private isalldayeventField As CrmBoolean
        
        Private isbilledField As CrmBoolean
        
        Private isworkflowcreatedField As CrmBoolean
        
        Private locationField As String
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private prioritycodeField As Picklist
        
        Private regardingobjectidField As Lookup
        
        Private resourcesField() As activityparty
        
        Private scheduleddurationminutesField As CrmNumber
        
        Private scheduledendField As CrmDateTime
        
        Private scheduledstartField As CrmDateTime
        
        Private serviceidField As Lookup
        
        Private siteidField As Lookup
        
        ''' <summary>
        ''' Holds a wrapper rather than a bare enum, so the state value can be sent together with a
        ''' formattedvalue attribute.
        ''' </summary>
        Private statecodeField As ServiceAppointmentStateInfo
        
        Private statuscodeField As Status
        
        Private subcategoryField As String
        
        Private subjectField As String
        
        Private subscriptionidField As UniqueIdentifier
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Declared as Key here, while activityparty declares its activityid as a Lookup. The two
        ''' properties share a name but not a declared type.
        ''' </summary>
        Public Property activityid() As Key
            Get
                Return Me.activityidField
            End Get
            Set
                Me.activityidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is Nothing, XmlSerializer leaves its element out. A request therefore carries
        ''' only the properties the caller filled in.
        ''' </summary>
        Public Property actualdurationminutes() As CrmNumber
            Get
                Return Me.actualdurationminutesField
            End Get
            Set
                Me.actualdurationminutesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No check ties actualend to actualstart or to actualdurationminutes. An end before the
        ''' start is stored and sent unchanged.
        ''' </summary>
        Public Property actualend() As CrmDateTime
            Get
                Return Me.actualendField
            End Get
            Set
                Me.actualendField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of scheduledstart. Setting one of these times never updates the other.
        ''' </summary>
        Public Property actualstart() As CrmDateTime
            Get
                Return Me.actualstartField
            End Get
            Set
                Me.actualstartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Strings are written as element text, with markup characters escaped. Only Nothing leaves
        ''' the element out.
        ''' </summary>
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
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
        ''' XmlArrayItem with IsNullable false writes a customers wrapper element holding one
        ''' activityparty child per entry. Nothing entries are skipped instead of being written as
        ''' nil. Example: an array of three with the middle entry Nothing serializes as two
        ''' activityparty children, so the count in the XML can be lower than the array length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property customers() As activityparty()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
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
        
        ''' <summary>
        ''' Setting this flag does not change scheduledstart, scheduledend or either duration. Any
        ''' link between them is up to the caller.
        ''' </summary>
        Public Property isalldayevent() As CrmBoolean
            Get
                Return Me.isalldayeventField
            End Get
            Set
                Me.isalldayeventField = value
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
        
        Public Property location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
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
        ''' Typed Owner, unlike the Lookup type used for createdby, modifiedby and the other
        ''' references on this class.
        ''' </summary>
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as Lookup here, but salesorderdetail declares a property of the same name as
        ''' UniqueIdentifier. Code that handles both classes can't treat the two alike.
        ''' </summary>
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Picklist wrapper rather than a plain number, so it follows the same wrapper convention
        ''' as the other typed values.
        ''' </summary>
        Public Property prioritycode() As Picklist
            Get
                Return Me.prioritycodeField
            End Get
            Set
                Me.prioritycodeField = value
            End Set
        End Property
        
        Public Property regardingobjectid() As Lookup
            Get
                Return Me.regardingobjectidField
            End Get
            Set
                Me.regardingobjectidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same array rules as customers, with resources as the wrapper element. Nothing leaves the
        ''' wrapper out entirely, while an empty array writes an empty resources element. After
        ''' deserialization, reading code should expect either Nothing or an array with zero
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property resources() As activityparty()
            Get
                Return Me.resourcesField
            End Get
            Set
                Me.resourcesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not computed from scheduledstart and scheduledend. Example: start 9:00 and end 10:00
        ''' with this property left unset sends no duration at all.
        ''' </summary>
        Public Property scheduleddurationminutes() As CrmNumber
            Get
                Return Me.scheduleddurationminutesField
            End Get
            Set
                Me.scheduleddurationminutesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The appointment's own window. Each activityparty in customers or resources carries a
        ''' separate scheduledstart and scheduledend, and nothing here keeps them in step with this
        ''' one.
        ''' </summary>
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
        ''' A Lookup on the appointment, while the service class exposes serviceid as its Key. The
        ''' name matches across the two classes; the declared type does not.
        ''' </summary>
        Public Property serviceid() As Lookup
            Get
                Return Me.serviceidField
            End Get
            Set
                Me.serviceidField = value
            End Set
        End Property
        
        Public Property siteid() As Lookup
            Get
                Return Me.siteidField
            End Get
            Set
                Me.siteidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a statecode element. Its text comes from
        ''' ServiceAppointmentStateInfo.Value, and formattedvalue, if set, becomes an attribute on
        ''' that element.
        ''' </summary>
        Public Property statecode() As ServiceAppointmentStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as Status, the same type that service uses for initialstatuscode. Nothing
        ''' checks that a status fits the statecode set alongside it.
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
        
        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed UniqueIdentifier, a different declared type from the Key used for activityid.
        ''' </summary>
        Public Property subscriptionid() As UniqueIdentifier
            Get
                Return Me.subscriptionidField
            End Get
            Set
                Me.subscriptionidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One participant entry of an activity. serviceappointment holds instances of it in its
    ''' customers and resources arrays. Inside those arrays each instance is written as an
    ''' activityparty element, because the array item attribute gives no other element name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class activityparty
        Inherits BusinessEntity
        
        ''' <summary>
        ''' A Lookup, unlike the Key that serviceappointment uses for its own activityid.
        ''' </summary>
        Private activityidField As Lookup
        
        Private activitypartyidField As Key
        
        Private addressusedField As String
        
        Private donotemailField As CrmBoolean
        
        Private donotfaxField As CrmBoolean
        
        ''' <summary>
        ''' Typed CrmFloat. No range or unit check is made on assignment.
        ''' </summary>
        Private effortField As CrmFloat
        
        Private exchangeentryidField As String
        
        Private participationtypemaskField As Picklist
        
        Private partyidField As Lookup
        
        Private resourcespecidField As Lookup
        
        Private scheduledendField As CrmDateTime
        
        Private scheduledstartField As CrmDateTime
        
        ''' <summary>
        ''' A public parameterless constructor, needed so XmlSerializer can create each
        ''' activityparty while reading the customers or resources arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Placing a party in an appointment's array does not fill this property. The caller sets
        ''' it if it is needed.
        ''' </summary>
        Public Property activityid() As Lookup
            Get
                Return Me.activityidField
            End Get
            Set
                Me.activityidField = value
            End Set
        End Property
        
        Public Property activitypartyid() As Key
            Get
                Return Me.activitypartyidField
            End Get
            Set
                Me.activitypartyidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string, stored unparsed. donotemail and donotfax do not clear or check it.
        ''' </summary>
        Public Property addressused() As String
            Get
                Return Me.addressusedField
            End Get
            Set
                Me.addressusedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flag value only. Nothing in this class acts on it.
        ''' </summary>
        Public Property donotemail() As CrmBoolean
            Get
                Return Me.donotemailField
            End Get
            Set
                Me.donotemailField = value
            End Set
        End Property
        
        Public Property donotfax() As CrmBoolean
            Get
                Return Me.donotfaxField
            End Get
            Set
                Me.donotfaxField = value
            End Set
        End Property
        
        Public Property effort() As CrmFloat
            Get
                Return Me.effortField
            End Get
            Set
                Me.effortField = value
            End Set
        End Property
        
        Public Property exchangeentryid() As String
            Get
                Return Me.exchangeentryidField
            End Get
            Set
                Me.exchangeentryidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Picklist is held as is. Nothing here reads it to tell customers apart from resources;
        ''' that split comes only from which array holds the entry.
        ''' </summary>
        Public Property participationtypemask() As Picklist
            Get
                Return Me.participationtypemaskField
            End Get
            Set
                Me.participationtypemaskField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The record taking part in the activity. Like the other references here it is copied into
        ''' XML as given, with no check that it is set.
        ''' </summary>
        Public Property partyid() As Lookup
            Get
                Return Me.partyidField
            End Get
            Set
                Me.partyidField = value
            End Set
        End Property
        
        Public Property resourcespecid() As Lookup
            Get
                Return Me.resourcespecidField
            End Get
            Set
                Me.resourcespecidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This party's own end time, independent of the appointment's scheduledend. Example: a
        ''' party ending at 11:00 inside an appointment ending at 10:00 is stored without complaint.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' Does not inherit BusinessEntity. The only property typed with it here is
    ''' serviceappointment.statecode. It pairs an enum value with an optional display string so both
    ''' travel in one XML element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ServiceAppointmentStateInfo
        
        Private formattedvalueField As String
        
        ''' <summary>
        ''' Being an enum, this field can't be Nothing. It starts at underlying value zero, and
        ''' XmlSerializer writes it whether or not a caller set it.
        ''' </summary>
        Private valueField As ServiceAppointmentState
        
        ''' <summary>
        ''' Public parameterless constructor, so the serializer can rebuild the statecode element
        ''' into this object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' XmlAttribute writes this as a formattedvalue attribute on the statecode element. Nothing
        ''' omits the attribute.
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
        ''' XmlText makes the enum the text content of the statecode element itself, not a child
        ''' element. The member's name, or its XmlEnum name if one is declared, becomes that text,
        ''' and reading the XML maps the text back to the member.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As ServiceAppointmentState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A schedulable service definition. serviceappointment refers to it through its serviceid
    ''' Lookup, while here serviceid is the record's own Key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class service
        Inherits BusinessEntity
        
        ''' <summary>
        ''' A CrmNumber held as is. No unit or range is enforced on assignment.
        ''' </summary>
        Private anchoroffsetField As CrmNumber
        
        ''' <summary>
        ''' Held as UniqueIdentifier rather than Lookup, so it carries no reference wrapper like
        ''' organizationid or strategyid.
        ''' </summary>
        Private calendaridField As UniqueIdentifier
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Not tied to anchoroffset or granularity. Each value is stored exactly as assigned.
        ''' </summary>
        Private durationField As CrmNumber
        
        ''' <summary>
        ''' A plain string that is never parsed here. Any structure in it is left to the code that
        ''' reads it.
        ''' </summary>
        Private granularityField As String
        
        ''' <summary>
        ''' Uses the same Status type as serviceappointment.statuscode. Nothing copies this value
        ''' onto appointments created for the service.
        ''' </summary>
        Private initialstatuscodeField As Status
        
        Private isschedulableField As CrmBoolean
        
        Private isvisibleField As CrmBoolean
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private nameField As String
        
        Private organizationidField As Lookup
        
        Private resourcespecidField As Lookup
        
        Private serviceidField As Key
        
        Private showresourcesField As CrmBoolean
        
        Private strategyidField As Lookup
        
        ''' <summary>
        ''' Public parameterless constructor, so XmlSerializer can create the instance while reading
        ''' XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property anchoroffset() As CrmNumber
            Get
                Return Me.anchoroffsetField
            End Get
            Set
                Me.anchoroffsetField = value
            End Set
        End Property
        
        Public Property calendarid() As UniqueIdentifier
            Get
                Return Me.calendaridField
            End Get
            Set
                Me.calendaridField = value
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
        
        Public Property duration() As CrmNumber
            Get
                Return Me.durationField
            End Get
            Set
                Me.durationField = value
            End Set
        End Property
        
        Public Property granularity() As String
            Get
                Return Me.granularityField
            End Get
            Set
                Me.granularityField = value
            End Set
        End Property
        
        Public Property initialstatuscode() As Status
            Get
                Return Me.initialstatuscodeField
            End Get
            Set
                Me.initialstatuscodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' isschedulable and isvisible are separate flags with no logic between them. Setting one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property isschedulable() As CrmBoolean
            Get
                Return Me.isschedulableField
            End Get
            Set
                Me.isschedulableField = value
            End Set
        End Property
        
        Public Property isvisible() As CrmBoolean
            Get
                Return Me.isvisibleField
            End Get
            Set
                Me.isvisibleField = value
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
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property resourcespecid() As Lookup
            Get
                Return Me.resourcespecidField
            End Get
            Set
                Me.resourcespecidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The record's own key. Compare serviceappointment.serviceid, which is a Lookup.
        ''' </summary>
        Public Property serviceid() As Key
            Get
                Return Me.serviceidField
            End Get
            Set
                Me.serviceidField = value
            End Set
        End Property
        
        Public Property showresources() As CrmBoolean
            Get
                Return Me.showresourcesField
            End Get
            Set
                Me.showresourcesField = value
            End Set
        End Property
        
        Public Property strategyid() As Lookup
            Get
                Return Me.strategyidField
            End Get
            Set
                Me.strategyidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A fiscal-calendar record with two money amounts, firsthalf and secondhalf, plus an effective
    ''' date. No total or consistency check links the halves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class semiannualfiscalcalendar
        Inherits BusinessEntity
        
        Private businessunitidField As Lookup
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private effectiveonField As CrmDateTime
        
        Private firsthalfField As CrmMoney
        
        Private fiscalperiodtypeField As CrmNumber
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private salespersonidField As Lookup
        
        Private secondhalfField As CrmMoney
        
        ''' <summary>
        ''' The record's Key, though its name differs from the class name; this property's name is
        ''' the XML element used for it.
        ''' </summary>
        Private userfiscalcalendaridField As Key
        
        ''' <summary>
        ''' Public parameterless constructor, so the serializer can create the instance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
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
        
        Public Property effectiveon() As CrmDateTime
            Get
                Return Me.effectiveonField
            End Get
            Set
                Me.effectiveonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A CrmMoney instance. Example: firsthalf Value 100 and secondhalf Value 250 give no 350
        ''' anywhere in this class, so any total must be computed by callers.
        ''' </summary>
        Public Property firsthalf() As CrmMoney
            Get
                Return Me.firsthalfField
            End Get
            Set
                Me.firsthalfField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A CrmNumber stored without range checks. It does not switch the class between other
        ''' period layouts.
        ''' </summary>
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
        
        Public Property salespersonid() As Lookup
            Get
                Return Me.salespersonidField
            End Get
            Set
                Me.salespersonidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference, so assigning the same CrmMoney instance to both halves makes a later
        ''' change to its Value show up in both.
        ''' </summary>
        Public Property secondhalf() As CrmMoney
            Get
                Return Me.secondhalfField
            End Get
            Set
                Me.secondhalfField = value
            End Set
        End Property
        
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
    ''' Wraps a Decimal amount with two optional attributes. In XML the amount is the element text,
    ''' and IsNull and formattedvalue are attributes on the same element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmMoney
        
        ''' <summary>
        ''' Starts False. It reaches the XML only when isNullFieldSpecified is True.
        ''' </summary>
        Private isNullField As Boolean
        
        Private isNullFieldSpecified As Boolean
        
        Private formattedvalueField As String
        
        Private valueField As Decimal
        
        ''' <summary>
        ''' Public parameterless constructor. A new instance holds Value 0, IsNull False and
        ''' IsNullSpecified False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' XmlSerializer writes IsNull as an attribute only when IsNullSpecified is True, following
        ''' its xxxSpecified convention. Example: IsNull True with IsNullSpecified False writes no
        ''' IsNull attribute at all, so the True is silently lost.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property IsNull() As Boolean
            Get
                Return Me.isNullField
            End Get
            Set
                Me.isNullField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. The serializer reads it to decide
        ''' whether to emit IsNull, and sets it True when reading XML that contains an IsNull
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set
                Me.isNullFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a formattedvalue attribute when set, and omitted when Nothing. Value does not
        ''' update it, and it does not update Value.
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
        ''' Decimal is a value type, so this text is written even when IsNull is True. It is
        ''' formatted with invariant culture, giving a period as the decimal separator. Example: a
        ''' new CrmMoney serializes as text 0 with no attributes, which looks the same as a real
        ''' zero unless IsNull and IsNullSpecified are both set.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A stored query definition. The query, column set and layout are kept as XML text in String
    ''' properties, and each has a separate latest-prefixed counterpart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class savedquery
        Inherits BusinessEntity
        
        Private columnsetxmlField As String
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Backing store for fetchxml, a string holding query markup. It is not parsed or checked
        ''' when assigned.
        ''' </summary>
        Private fetchxmlField As String
        
        Private iscustomizableField As CrmBoolean
        
        Private isdefaultField As CrmBoolean
        
        Private isquickfindqueryField As CrmBoolean
        
        Private isuserdefinedField As CrmBoolean
        
        Private latestcolumnsetxmlField As String
        
        Private latestdescriptionField As String
        
        Private latestfetchxmlField As String
        
        Private latestlayoutxmlField As String
        
        Private latestnameField As String
        
        Private layoutxmlField As String
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private nameField As String
        
        Private organizationidField As Lookup
        
        Private queryapiField As String
        
        Private queryappusageField As CrmNumber
        
        Private querytypeField As CrmNumber
        
        Private returnedtypecodeField As String
        
        Private savedqueryidField As Key
        
        ''' <summary>
        ''' Public parameterless constructor, so the serializer can create instances when reading
        ''' saved queries.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Markup held as a String. It is stored and sent without being checked for well-formed
        ''' XML.
        ''' </summary>
        Public Property columnsetxml() As String
            Get
                Return Me.columnsetxmlField
            End Get
            Set
                Me.columnsetxmlField = value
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
        
        ''' <summary>
        ''' Held as a String, so the serializer escapes its angle brackets and the query travels as
        ''' text inside the fetchxml element rather than as child elements. Example: a value
        ''' starting with &lt;fetch&gt; is written as &amp;lt;fetch&amp;gt; and comes back as the
        ''' same text. Parse it after reading if its structure is needed.
        ''' </summary>
        Public Property fetchxml() As String
            Get
                Return Me.fetchxmlField
            End Get
            Set
                Me.fetchxmlField = value
            End Set
        End Property
        
        Public Property iscustomizable() As CrmBoolean
            Get
                Return Me.iscustomizableField
            End Get
            Set
                Me.iscustomizableField = value
            End Set
        End Property
        
        Public Property isdefault() As CrmBoolean
            Get
                Return Me.isdefaultField
            End Get
            Set
                Me.isdefaultField = value
            End Set
        End Property
        
        Public Property isquickfindquery() As CrmBoolean
            Get
                Return Me.isquickfindqueryField
            End Get
            Set
                Me.isquickfindqueryField = value
            End Set
        End Property
        
        Public Property isuserdefined() As CrmBoolean
            Get
                Return Me.isuserdefinedField
            End Get
            Set
                Me.isuserdefinedField = value
            End Set
        End Property
        
        Public Property latestcolumnsetxml() As String
            Get
                Return Me.latestcolumnsetxmlField
            End Get
            Set
                Me.latestcolumnsetxmlField = value
            End Set
        End Property
        
        Public Property latestdescription() As String
            Get
                Return Me.latestdescriptionField
            End Get
            Set
                Me.latestdescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A separate field from fetchxml. Setting either property leaves the other unchanged, so
        ''' callers that want them equal must set both.
        ''' </summary>
        Public Property latestfetchxml() As String
            Get
                Return Me.latestfetchxmlField
            End Get
            Set
                Me.latestfetchxmlField = value
            End Set
        End Property
        
        Public Property latestlayoutxml() As String
            Get
                Return Me.latestlayoutxmlField
            End Get
            Set
                Me.latestlayoutxmlField = value
            End Set
        End Property
        
        Public Property latestname() As String
            Get
                Return Me.latestnameField
            End Get
            Set
                Me.latestnameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another markup string held as text, with the same escaping on output as fetchxml.
        ''' </summary>
        Public Property layoutxml() As String
            Get
                Return Me.layoutxmlField
            End Get
            Set
                Me.layoutxmlField = value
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
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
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
        
        Public Property queryapi() As String
            Get
                Return Me.queryapiField
            End Get
            Set
                Me.queryapiField = value
            End Set
        End Property
        
        Public Property queryappusage() As CrmNumber
            Get
                Return Me.queryappusageField
            End Get
            Set
                Me.queryappusageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' querytype and queryappusage are CrmNumber wrappers with no range check. Any number
        ''' assigned is sent.
        ''' </summary>
        Public Property querytype() As CrmNumber
            Get
                Return Me.querytypeField
            End Get
            Set
                Me.querytypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, not a number. The value is stored exactly as given.
        ''' </summary>
        Public Property returnedtypecode() As String
            Get
                Return Me.returnedtypecodeField
            End Get
            Set
                Me.returnedtypecodeField = value
            End Set
        End Property
        
        Public Property savedqueryid() As Key
            Get
                Return Me.savedqueryidField
            End Get
            Set
                Me.savedqueryidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of an order, with pricing, quantities and ship-to address fields. Each amount is
    ''' its own CrmMoney, and nothing here derives extendedamount from priceperunit, quantity,
    ''' discounts or tax.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class salesorderdetail
        Inherits BusinessEntity
        
        Private baseamountField As CrmMoney
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        Private extendedamountField As CrmMoney
        
        Private iscopiedField As CrmBoolean
        
        Private ispriceoverriddenField As CrmBoolean
        
        Private isproductoverriddenField As CrmBoolean
        
        Private lineitemnumberField As CrmNumber
        
        Private manualdiscountamountField As CrmMoney
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Declared UniqueIdentifier, while serviceappointment declares owningbusinessunit as
        ''' Lookup. The XML shape of this element differs between the two classes.
        ''' </summary>
        Private owningbusinessunitField As UniqueIdentifier
        
        Private owninguserField As UniqueIdentifier
        
        Private priceperunitField As CrmMoney
        
        Private pricingerrorcodeField As Picklist
        
        Private productdescriptionField As String
        
        Private productidField As Lookup
        
        ''' <summary>
        ''' Quantities use CrmDecimal rather than CrmMoney, so they carry that type's own
        ''' representation and not the money wrapper's attributes.
        ''' </summary>
        Private quantityField As CrmDecimal
        
        Private quantitybackorderedField As CrmDecimal
        
        Private quantitycancelledField As CrmDecimal
        
        Private quantityshippedField As CrmDecimal
        
        Private requestdeliverybyField As CrmDateTime
        
        Private salesorderdetailidField As Key
        
        Private salesorderidField As Lookup
        
        Private salesorderispricelockedField As CrmBoolean
        
        Private salesorderstatecodeField As Picklist
        
        Private salesrepidField As Lookup
        
        ''' <summary>
        ''' The shipto_ strings that follow are plain text with no format checks. Setting
        ''' shipto_addressid does not fill them, and filling them does not set it.
        ''' </summary>
        Private shipto_addressidField As UniqueIdentifier
        
        Private shipto_cityField As String
        
        Private shipto_contactnameField As String
        
        Private shipto_countryField As String
        
        Private shipto_faxField As String
        
        Private shipto_freighttermscodeField As Picklist
        
        Private shipto_line1Field As String
        
        Private shipto_line2Field As String
        
        Private shipto_line3Field As String
        
        Private shipto_nameField As String
        
        Private shipto_postalcodeField As String
        
        Private shipto_stateorprovinceField As String
        
        Private shipto_telephoneField As String
        
        Private taxField As CrmMoney
        
        Private uomidField As Lookup
        
        Private volumediscountamountField As CrmMoney
        
        Private willcallField As CrmBoolean
        
        ''' <summary>
        ''' Public parameterless constructor, so XmlSerializer can create each line when reading an
        ''' order's details.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Not computed. Example: priceperunit 10 and quantity 3 leave baseamount at whatever the
        ''' caller set; no 30 is produced here.
        ''' </summary>
        Public Property baseamount() As CrmMoney
            Get
                Return Me.baseamountField
            End Get
            Set
                Me.baseamountField = value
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
        
        ''' <summary>
        ''' Stored independently of baseamount, manualdiscountamount, volumediscountamount and tax.
        ''' Keeping the arithmetic consistent is up to callers.
        ''' </summary>
        Public Property extendedamount() As CrmMoney
            Get
                Return Me.extendedamountField
            End Get
            Set
                Me.extendedamountField = value
            End Set
        End Property
        
        Public Property iscopied() As CrmBoolean
            Get
                Return Me.iscopiedField
            End Get
            Set
                Me.iscopiedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flag only. Nothing in this class reads it before priceperunit is assigned.
        ''' </summary>
        Public Property ispriceoverridden() As CrmBoolean
            Get
                Return Me.ispriceoverriddenField
            End Get
            Set
                Me.ispriceoverriddenField = value
            End Set
        End Property
        
        Public Property isproductoverridden() As CrmBoolean
            Get
                Return Me.isproductoverriddenField
            End Get
            Set
                Me.isproductoverriddenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given, with no check that line numbers are unique or in sequence across the
        ''' lines of an order.
        ''' </summary>
        Public Property lineitemnumber() As CrmNumber
            Get
                Return Me.lineitemnumberField
            End Get
            Set
                Me.lineitemnumberField = value
            End Set
        End Property
        
        Public Property manualdiscountamount() As CrmMoney
            Get
                Return Me.manualdiscountamountField
            End Get
            Set
                Me.manualdiscountamountField = value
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
        ''' Uses the UniqueIdentifier type noted on its backing field. Don't copy a Lookup value in
        ''' here from serviceappointment.
        ''' </summary>
        Public Property owningbusinessunit() As UniqueIdentifier
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        Public Property owninguser() As UniqueIdentifier
            Get
                Return Me.owninguserField
            End Get
            Set
                Me.owninguserField = value
            End Set
        End Property
        
        Public Property priceperunit() As CrmMoney
            Get
                Return Me.priceperunitField
            End Get
            Set
                Me.priceperunitField = value
            End Set
        End Property
        
        Public Property pricingerrorcode() As Picklist
            Get
                Return Me.pricingerrorcodeField
            End Get
            Set
                Me.pricingerrorcodeField = value
            End Set
        End Property
        
        Public Property productdescription() As String
            Get
                Return Me.productdescriptionField
            End Get
            Set
                Me.productdescriptionField = value
            End Set
        End Property
        
        Public Property productid() As Lookup
            Get
                Return Me.productidField
            End Get
            Set
                Me.productidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No check relates quantity to the shipped, backordered or cancelled amounts. Example:
        ''' quantity 5 with quantityshipped 7 is stored and sent as is.
        ''' </summary>
        Public Property quantity() As CrmDecimal
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property quantitybackordered() As CrmDecimal
            Get
                Return Me.quantitybackorderedField
            End Get
            Set
                Me.quantitybackorderedField = value
            End Set
        End Property
        
        Public Property quantitycancelled() As CrmDecimal
            Get
                Return Me.quantitycancelledField
            End Get
            Set
                Me.quantitycancelledField = value
            End Set
        End Property
        
        Public Property quantityshipped() As CrmDecimal
            Get
                Return Me.quantityshippedField
            End Get
            Set
                Me.quantityshippedField = value
            End Set
        End Property
        
        Public Property requestdeliveryby() As CrmDateTime
            Get
                Return Me.requestdeliverybyField
            End Get
            Set
                Me.requestdeliverybyField = value
            End Set
        End Property
        
        Public Property salesorderdetailid() As Key
            Get
                Return Me.salesorderdetailidField
            End Get
            Set
                Me.salesorderdetailidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The order this line belongs to. The line is not added to any collection on the order by
        ''' setting it.
        ''' </summary>
        Public Property salesorderid() As Lookup
            Get
                Return Me.salesorderidField
            End Get
            Set
                Me.salesorderidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Does not block changes to priceperunit or the other amounts. Every setter still assigns
        ''' unconditionally.
        ''' </summary>
        Public Property salesorderispricelocked() As CrmBoolean
            Get
                Return Me.salesorderispricelockedField
            End Get
            Set
                Me.salesorderispricelockedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Picklist, while serviceappointment uses a dedicated state wrapper for its statecode.
        ''' The same idea has a different XML shape in each class.
        ''' </summary>
        Public Property salesorderstatecode() As Picklist
            Get
                Return Me.salesorderstatecodeField
            End Get
            Set
                Me.salesorderstatecodeField = value
            End Set
        End Property
        
        Public Property salesrepid() As Lookup
            Get
                Return Me.salesrepidField
            End Get
            Set
                Me.salesrepidField = value
            End Set
        End Property
        
        Public Property shipto_addressid() As UniqueIdentifier
            Get
                Return Me.shipto_addressidField
            End Get
            Set
                Me.shipto_addressidField = value
            End Set
        End Property
        
        Public Property shipto_city() As String
            Get
                Return Me.shipto_cityField
            End Get
            Set
                Me.shipto_cityField = value
            End Set
        End Property
        
        Public Property shipto_contactname() As String
            Get
                Return Me.shipto_contactnameField
            End Get
            Set
                Me.shipto_contactnameField = value
            End Set
        End Property
        
        Public Property shipto_country() As String
            Get
                Return Me.shipto_countryField
            End Get
            Set
                Me.shipto_countryField = value
            End Set
        End Property
        
        Public Property shipto_fax() As String
            Get
                Return Me.shipto_faxField
            End Get
            Set
                Me.shipto_faxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Picklist stored with no link to willcall or the other shipto_ fields.
        ''' </summary>
        Public Property shipto_freighttermscode() As Picklist
            Get
                Return Me.shipto_freighttermscodeField
            End Get
            Set
                Me.shipto_freighttermscodeField = value
            End Set
        End Property
        
        Public Property shipto_line1() As String
            Get
                Return Me.shipto_line1Field
            End Get
            Set
                Me.shipto_line1Field = value
            End Set
        End Property
        
        Public Property shipto_line2() As String
            Get
                Return Me.shipto_line2Field
            End Get
            Set
                Me.shipto_line2Field = value
            End Set
        End Property
        
        Public Property shipto_line3() As String
            Get
                Return Me.shipto_line3Field
            End Get
            Set
                Me.shipto_line3Field = value
            End Set
        End Property
        
        Public Property shipto_name() As String
            Get
                Return Me.shipto_nameField
            End Get
            Set
                Me.shipto_nameField = value
            End Set
        End Property
        
        Public Property shipto_postalcode() As String
            Get
                Return Me.shipto_postalcodeField
            End Get
            Set
                Me.shipto_postalcodeField = value
            End Set
        End Property
        
        Public Property shipto_stateorprovince() As String
            Get
                Return Me.shipto_stateorprovinceField
            End Get
            Set
                Me.shipto_stateorprovinceField = value
            End Set
        End Property
        
        Public Property shipto_telephone() As String
            Get
                Return Me.shipto_telephoneField
            End Get
            Set
                Me.shipto_telephoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A CrmMoney amount set directly. It is not derived from baseamount or any rate here.
        ''' </summary>
        Public Property tax() As CrmMoney
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property uomid() As Lookup
            Get
                Return Me.uomidField
            End Get
            Set
                Me.uomidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from manualdiscountamount. Neither discount is subtracted from any amount by
        ''' this class.
        ''' </summary>
        Public Property volumediscountamount() As CrmMoney
            Get
                Return Me.volumediscountamountField
            End Get
            Set
                Me.volumediscountamountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flag only. Setting it does not clear or check the shipto_ address fields.
        ''' </summary>
        Public Property willcall() As CrmBoolean
            Get
                Return Me.willcallField
            End Get
            Set
                Me.willcallField = value
            End Set
        End Property
    End Class
    
End Namespace

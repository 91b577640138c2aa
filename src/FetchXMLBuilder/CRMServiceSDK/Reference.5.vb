' Defines the data shapes that the XmlSerializer maps to and from the web service's XML messages:
' typed records for a fixed monthly fiscal calendar, a fax, a piece of equipment and an email,
' plus a name-keyed DynamicEntity whose values are held in a family of [Property] subclasses.
' Every member is a plain field-backed property with no logic, so all behaviour sits in the
' serialization attributes. Property names become element names, XmlAttribute and XmlText move
' values into attributes or element text, and XmlArrayItem shapes the party lists and property
' lists. FaxStateInfo and EmailStateInfo pair a state value with its display text, while the
' abstract [Property] base lists its concrete subclasses through XmlInclude so that a mixed array
' can be read back into the right types. Objects are filled either by the caller setting
' properties or by the serializer during deserialization, and neither path validates anything.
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
    ''' Holds a fiscal calendar's thirteen per-period money amounts together with audit and
    ''' reference links, and derives from BusinessEntity. The XmlType namespace must match the one
    ''' the service uses, or the reader treats incoming elements as unknown and skips them.
    ''' DebuggerStepThrough makes step-into pass over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class fixedmonthlyfiscalcalendar
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Each backing field starts as Nothing. The serializer leaves out a member whose value is
        ''' Nothing, so only the properties a caller actually sets appear in the outgoing XML.
        ''' </summary>
        Private businessunitidField As Lookup
        
        ''' <summary>
        ''' Because the class is marked Serializable, runtime serialization records these private
        ''' fields by their own names. Renaming a field breaks data stored that way, even though the
        ''' XML element names come from the properties.
        ''' </summary>
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private effectiveonField As CrmDateTime
        
        ''' <summary>
        ''' This is a CrmNumber wrapper rather than an Integer, so "not set" (Nothing) stays
        ''' distinct from zero and is left out of the XML. An Integer field would always be written,
        ''' with 0 as its default.
        ''' </summary>
        Private fiscalperiodtypeField As CrmNumber
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' The thirteen CrmMoney slots are declared in text-sorted order, so period10 through
        ''' period13 sit between period1 and period2. The serializer in practice writes elements in
        ''' declaration order, so keep this arrangement when adding members.
        ''' </summary>
        Private period1Field As CrmMoney
        
        Private period10Field As CrmMoney
        
        Private period11Field As CrmMoney
        
        Private period12Field As CrmMoney
        
        Private period13Field As CrmMoney
        
        Private period2Field As CrmMoney
        
        Private period3Field As CrmMoney
        
        Private period4Field As CrmMoney
        
        Private period5Field As CrmMoney
        
        Private period6Field As CrmMoney
        
        Private period7Field As CrmMoney
        
        Private period8Field As CrmMoney
        
        Private period9Field As CrmMoney
        
        Private salespersonidField As Lookup
        
        ''' <summary>
        ''' This is the only Key-typed member in this class; every other reference here is a Lookup.
        ''' </summary>
        Private userfiscalcalendaridField As Key
        
        ''' <summary>
        ''' The accessors do nothing beyond reading and writing the field, so the serializer and the
        ''' caller see exactly the same state. There is no validation, change notification or lazy
        ''' creation to preserve when editing.
        ''' </summary>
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
        ''' The XML element name comes from the property name. Renaming period1, or any property,
        ''' changes the wire format, and incoming elements that still carry the old name would be
        ''' skipped silently rather than raising an error.
        ''' </summary>
        Public Property period1() As CrmMoney
            Get
                Return Me.period1Field
            End Get
            Set
                Me.period1Field = value
            End Set
        End Property
        
        Public Property period10() As CrmMoney
            Get
                Return Me.period10Field
            End Get
            Set
                Me.period10Field = value
            End Set
        End Property
        
        Public Property period11() As CrmMoney
            Get
                Return Me.period11Field
            End Get
            Set
                Me.period11Field = value
            End Set
        End Property
        
        Public Property period12() As CrmMoney
            Get
                Return Me.period12Field
            End Get
            Set
                Me.period12Field = value
            End Set
        End Property
        
        Public Property period13() As CrmMoney
            Get
                Return Me.period13Field
            End Get
            Set
                Me.period13Field = value
            End Set
        End Property
        
        Public Property period2() As CrmMoney
            Get
                Return Me.period2Field
            End Get
            Set
                Me.period2Field = value
            End Set
        End Property
        
        Public Property period3() As CrmMoney
            Get
                Return Me.period3Field
            End Get
            Set
                Me.period3Field = value
            End Set
        End Property
        
        Public Property period4() As CrmMoney
            Get
                Return Me.period4Field
            End Get
            Set
                Me.period4Field = value
            End Set
        End Property
        
        Public Property period5() As CrmMoney
            Get
                Return Me.period5Field
            End Get
            Set
                Me.period5Field = value
            End Set
        End Property
        
        Public Property period6() As CrmMoney
            Get
                Return Me.period6Field
            End Get
            Set
                Me.period6Field = value
            End Set
        End Property
        
        Public Property period7() As CrmMoney
            Get
                Return Me.period7Field
            End Get
            Set
                Me.period7Field = value
            End Set
        End Property
        
        Public Property period8() As CrmMoney
            Get
                Return Me.period8Field
            End Get
            Set
                Me.period8Field = value
            End Set
        End Property
        
        Public Property period9() As CrmMoney
            Get
                Return Me.period9Field
            End Get
            Set
                Me.period9Field = value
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
    ''' Fax activity record: it holds scheduled and actual times, billing and cover page text,
    ''' sender and recipient party arrays, and a state/status pair. The state uses the FaxStateInfo
    ''' wrapper below, which gives it both a value and display text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class fax
        Inherits BusinessEntity
        
        Private activityidField As Key
        
        Private actualdurationminutesField As CrmNumber
        
        Private actualendField As CrmDateTime
        
        Private actualstartField As CrmDateTime
        
        ''' <summary>
        ''' Plain String members have no wrapper. An empty string is still written as an empty
        ''' element, while Nothing is omitted, so the two are not interchangeable on the wire.
        ''' </summary>
        Private billingcodeField As String
        
        Private categoryField As String
        
        Private coverpagenameField As String
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        Private directioncodeField As CrmBoolean
        
        Private faxnumberField As String
        
        ''' <summary>
        ''' Sender parties are held as an array. Nothing omits the element entirely, while a
        ''' zero-length array writes an empty wrapper element, so the two read back differently.
        ''' </summary>
        Private fromField() As activityparty
        
        Private isbilledField As CrmBoolean
        
        Private isworkflowcreatedField As CrmBoolean
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private numberofpagesField As CrmNumber
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private prioritycodeField As Picklist
        
        Private regardingobjectidField As Lookup
        
        Private scheduleddurationminutesField As CrmNumber
        
        Private scheduledendField As CrmDateTime
        
        Private scheduledstartField As CrmDateTime
        
        Private serviceidField As Lookup
        
        ''' <summary>
        ''' This member is typed with the fax-specific FaxStateInfo. statuscode uses the shared
        ''' Status type, and email uses EmailStateInfo in the same slot.
        ''' </summary>
        Private statecodeField As FaxStateInfo
        
        Private statuscodeField As Status
        
        Private subcategoryField As String
        
        Private subjectField As String
        
        Private toField() As activityparty
        
        Private tsidField As String
        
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
        
        Public Property billingcode() As String
            Get
                Return Me.billingcodeField
            End Get
            Set
                Me.billingcodeField = value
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
        
        Public Property coverpagename() As String
            Get
                Return Me.coverpagenameField
            End Get
            Set
                Me.coverpagenameField = value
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
        
        Public Property faxnumber() As String
            Get
                Return Me.faxnumberField
            End Get
            Set
                Me.faxnumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem makes the serializer write a from wrapper element holding one activityparty
        ''' element per entry. With IsNullable false, a Nothing entry is skipped rather than written
        ''' as a nil element, so the array read back can be shorter than the one sent. The setter
        ''' keeps the caller's array reference, so later edits to that array show up here.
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
                ' modifiedon and createdon are ordinary settable properties here; nothing in this
                ' class fills or protects them.
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        Public Property numberofpages() As CrmNumber
            Get
                Return Me.numberofpagesField
            End Get
            Set
                Me.numberofpagesField = value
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
        
        Public Property serviceid() As Lookup
            Get
                Return Me.serviceidField
            End Get
            Set
                Me.serviceidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written as a statecode element. Its text carries the state value and its
        ''' formattedvalue attribute carries the display text, following the attributes on
        ''' FaxStateInfo.
        ''' </summary>
        Public Property statecode() As FaxStateInfo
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
        ''' The name is escaped as [to] because To is a reserved word in Visual Basic. The brackets
        ''' are not part of the identifier, so the element is still named to.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property [to]() As activityparty()
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
        
        Public Property tsid() As String
            Get
                Return Me.tsidField
            End Get
            Set
                Me.tsidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two-part wrapper for a fax state: the value travels as the element's text and the readable
    ''' label travels as an attribute, so one element maps onto one object. Unlike the records, it
    ''' does not derive from BusinessEntity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class FaxStateInfo
        
        ''' <summary>
        ''' Display text only. Nothing ties it to valueField, so the two can disagree if they are
        ''' set separately.
        ''' </summary>
        Private formattedvalueField As String
        
        Private valueField As FaxState
        
        ''' <summary>
        ''' Serialized as an attribute of the enclosing element. When the value is Nothing, the
        ''' attribute is left off.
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
        ''' XmlText places Value in the element's text content. A type may carry only one XmlText
        ''' member, so adding a second text-bound property here would make the serializer reject the
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As FaxState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Equipment resource record: it holds links to its organization, business unit, site and
    ''' calendar, plus contact, skills, disable flag and time zone data. Unlike fax and email, it
    ''' has no state/status pair and no party arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class equipment
        Inherits BusinessEntity
        
        Private businessunitidField As Lookup
        
        Private calendaridField As Lookup
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private descriptionField As String
        
        Private displayinserviceviewsField As CrmBoolean
        
        Private emailaddressField As String
        
        ''' <summary>
        ''' This is the only Key-typed member in equipment. businessunitid, calendarid, createdby,
        ''' modifiedby, organizationid and siteid are all Lookup references.
        ''' </summary>
        Private equipmentidField As Key
        
        ''' <summary>
        ''' CrmBoolean rather than Boolean gives three states: true, false and unset (Nothing). A
        ''' plain Boolean field would always be serialized, with false as its default.
        ''' </summary>
        Private isdisabledField As CrmBoolean
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private nameField As String
        
        Private organizationidField As Lookup
        
        Private siteidField As Lookup
        
        Private skillsField As String
        
        ''' <summary>
        ''' A wrapped number, so leaving it Nothing omits the time zone code instead of sending
        ''' zero.
        ''' </summary>
        Private timezonecodeField As CrmNumber
        
        Public Property businessunitid() As Lookup
            Get
                Return Me.businessunitidField
            End Get
            Set
                Me.businessunitidField = value
            End Set
        End Property
        
        Public Property calendarid() As Lookup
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
        
        Public Property displayinserviceviews() As CrmBoolean
            Get
                Return Me.displayinserviceviewsField
            End Get
            Set
                Me.displayinserviceviewsField = value
            End Set
        End Property
        
        Public Property emailaddress() As String
            Get
                Return Me.emailaddressField
            End Get
            Set
                Me.emailaddressField = value
            End Set
        End Property
        
        Public Property equipmentid() As Key
            Get
                Return Me.equipmentidField
            End Get
            Set
                Me.equipmentidField = value
            End Set
        End Property
        
        Public Property isdisabled() As CrmBoolean
            Get
                Return Me.isdisabledField
            End Get
            Set
                Me.isdisabledField = value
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
        
        Public Property siteid() As Lookup
            Get
                Return Me.siteidField
            End Get
            Set
                Me.siteidField = value
            End Set
        End Property
        
        Public Property skills() As String
            Get
                Return Me.skillsField
            End Get
            Set
                Me.skillsField = value
            End Set
        End Property
        
        Public Property timezonecode() As CrmNumber
            Get
                Return Me.timezonecodeField
            End Get
            Set
                Me.timezonecodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Email activity record. It repeats fax's activity members and adds bcc and cc party arrays,
    ''' delivery and read receipt flags, message, sender and tracking text, and its own
    ''' EmailStateInfo wrapper for state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class email
        Inherits BusinessEntity
        
        Private activityidField As Key
        
        Private actualdurationminutesField As CrmNumber
        
        Private actualendField As CrmDateTime
        
        Private actualstartField As CrmDateTime
        
        ''' <summary>
        ''' bcc, cc, from and to are four separate activityparty arrays, and each is serialized as
        ''' its own wrapper element. A party that belongs in more than one list has to appear in
        ''' each array.
        ''' </summary>
        Private bccField() As activityparty
        
        Private categoryField As String
        
        Private ccField() As activityparty
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private deliveryreceiptrequestedField As CrmBoolean
        
        Private descriptionField As String
        
        Private directioncodeField As CrmBoolean
        
        Private fromField() As activityparty
        
        Private isbilledField As CrmBoolean
        
        Private isworkflowcreatedField As CrmBoolean
        
        Private messageidField As String
        
        Private mimetypeField As String
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private prioritycodeField As Picklist
        
        Private readreceiptrequestedField As CrmBoolean
        
        Private regardingobjectidField As Lookup
        
        Private scheduleddurationminutesField As CrmNumber
        
        Private scheduledendField As CrmDateTime
        
        Private scheduledstartField As CrmDateTime
        
        Private senderField As String
        
        Private serviceidField As Lookup
        
        ''' <summary>
        ''' Typed with EmailStateInfo, the email counterpart of FaxStateInfo; the two wrapper types
        ''' are not related by inheritance.
        ''' </summary>
        Private statecodeField As EmailStateInfo
        
        Private statuscodeField As Status
        
        Private subcategoryField As String
        
        Private subjectField As String
        
        Private submittedbyField As String
        
        Private toField() As activityparty
        
        ''' <summary>
        ''' Plain text held beside the structured to array. Nothing here keeps the two in step.
        ''' </summary>
        Private torecipientsField As String
        
        Private trackingtokenField As String
        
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
        
        ''' <summary>
        ''' Same array shaping as from: a bcc wrapper holding one activityparty element per entry
        ''' that is not Nothing.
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
        
        Public Property deliveryreceiptrequested() As CrmBoolean
            Get
                Return Me.deliveryreceiptrequestedField
            End Get
            Set
                Me.deliveryreceiptrequestedField = value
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
        
        Public Property messageid() As String
            Get
                Return Me.messageidField
            End Get
            Set
                Me.messageidField = value
            End Set
        End Property
        
        Public Property mimetype() As String
            Get
                Return Me.mimetypeField
            End Get
            Set
                Me.mimetypeField = value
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
        
        Public Property readreceiptrequested() As CrmBoolean
            Get
                Return Me.readreceiptrequestedField
            End Get
            Set
                Me.readreceiptrequestedField = value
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
        
        Public Property sender() As String
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property
        
        Public Property serviceid() As Lookup
            Get
                Return Me.serviceidField
            End Get
            Set
                Me.serviceidField = value
            End Set
        End Property
        
        Public Property statecode() As EmailStateInfo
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
        
        Public Property submittedby() As String
            Get
                Return Me.submittedbyField
            End Get
            Set
                Me.submittedbyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Escaped for the same reason as the fax member: To is a Visual Basic keyword, and the
        ''' serialized element is still named to.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property [to]() As activityparty()
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
        
        Public Property torecipients() As String
            Get
                Return Me.torecipientsField
            End Get
            Set
                Me.torecipientsField = value
            End Set
        End Property
        
        Public Property trackingtoken() As String
            Get
                Return Me.trackingtokenField
            End Get
            Set
                Me.trackingtokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as FaxStateInfo but typed with EmailState. Its value goes into the element text
    ''' and the label goes into the formattedvalue attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class EmailStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As EmailState
        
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
        ''' The single XmlText member of this class. Its value becomes the text of the statecode
        ''' element that email writes.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As EmailState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Schema-free record that derives from BusinessEntity like the typed classes above. Instead of
    ''' fixed members, it carries its type name in the Name attribute and an open list of [Property]
    ''' objects. Each of those names one attribute and holds one typed value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DynamicEntity
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Duplicate names are neither rejected nor merged here; the array keeps whatever entries
        ''' it is given, in the given order.
        ''' </summary>
        Private propertiesField() As [Property]
        
        Private nameField As String
        
        ''' <summary>
        ''' Each entry is written as an element named after the base type, with an xsi:type
        ''' attribute naming the concrete subclass. On read, the serializer uses that attribute
        ''' together with the XmlInclude list on [Property] to rebuild the right subclass.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Properties() As [Property]()
            Get
                Return Me.propertiesField
            End Get
            Set
                Me.propertiesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the entity element. Within this class, it is the only marker
        ''' of which entity type the property list belongs to, and leaving it Nothing drops the
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract base for one named value inside a DynamicEntity, escaped because Property is a
    ''' Visual Basic keyword. The seventeen XmlInclude entries tell the serializer which subclasses
    ''' may appear where a [Property] is declared. A new subclass left out of that list makes
    ''' serialization fail with an InvalidOperationException, and an unlisted xsi:type cannot be
    ''' resolved on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmDateTimeProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmDecimalProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmFloatProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmMoneyProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmNumberProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DynamicEntityArrayProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityNameReferenceProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(KeyProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LookupProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OwnerProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PicklistProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StateProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StatusProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CrmBooleanProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UniqueIdentifierProperty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StringProperty)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public MustInherit Class [Property]
        
        ''' <summary>
        ''' Holds the attribute name shared by all subclasses. Each subclass adds only a Value.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Written as an XML attribute, so each serialized property element carries its name inline
        ''' beside its typed Value child.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the inherited Name with a UniqueIdentifier value. Like every subclass here, it adds
    ''' exactly one Value member, which is serialized as a Value child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UniqueIdentifierProperty
        Inherits [Property]
        
        Private valueField As UniqueIdentifier
        
        ''' <summary>
        ''' The setter stores whatever it is given without checking. A Nothing value leaves the Name
        ''' with no Value element on the wire.
        ''' </summary>
        Public Property Value() As UniqueIdentifier
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of two subclasses whose value is a plain String; StateProperty is the other. An empty
    ''' string writes an empty Value element, while Nothing omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class StringProperty
        Inherits [Property]
        
        Private valueField As String
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the same Status type that fax and email use for statuscode, so a status read from a
    ''' typed record can be placed directly into a dynamic one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class StatusProperty
        Inherits [Property]
        
        Private valueField As Status
        
        Public Property Value() As Status
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The typed records wrap state in FaxStateInfo or EmailStateInfo, but a dynamic entity holds
    ''' state as a plain String. The wrappers' separate formattedvalue display text has no
    ''' counterpart here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class StateProperty
        Inherits [Property]
        
        Private valueField As String
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the same Picklist type that fax and email use for prioritycode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class PicklistProperty
        Inherits [Property]
        
        Private valueField As Picklist
        
        Public Property Value() As Picklist
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an Owner, the type fax and email use for ownerid. Other references in dynamic form go
    ''' through LookupProperty, CustomerProperty or KeyProperty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class OwnerProperty
        Inherits [Property]
        
        Private valueField As Owner
        
        Public Property Value() As Owner
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Dynamic counterpart of the many Lookup-typed members on the typed records, such as
    ''' createdby, modifiedby and regardingobjectid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class LookupProperty
        Inherits [Property]
        
        Private valueField As Lookup
        
        Public Property Value() As Lookup
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a Key, the type the typed records use for activityid, equipmentid and
    ''' userfiscalcalendarid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class KeyProperty
        Inherits [Property]
        
        Private valueField As Key
        
        Public Property Value() As Key
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an EntityNameReference. None of the typed records above has a member of that type, so
    ''' among these classes a DynamicEntity is its only carrier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class EntityNameReferenceProperty
        Inherits [Property]
        
        Private valueField As EntityNameReference
        
        Public Property Value() As EntityNameReference
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lets a DynamicEntity contain further DynamicEntity objects, which makes the structure
    ''' recursive. The serializer follows nesting to any depth, but a cycle of references between
    ''' entities makes it throw rather than loop.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DynamicEntityArrayProperty
        Inherits [Property]
        
        Private valueField() As DynamicEntity
        
        ''' <summary>
        ''' Written as a Value wrapper holding one DynamicEntity element per entry that is not
        ''' Nothing. Each nested entity in turn carries its own Name attribute and Properties list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Value() As DynamicEntity()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a Customer value. No typed record above has a Customer member, so among these classes
    ''' this subclass is its only carrier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CustomerProperty
        Inherits [Property]
        
        Private valueField As Customer
        
        Public Property Value() As Customer
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Dynamic counterpart of CrmNumber members such as numberofpages and timezonecode. Because the
    ''' value is a wrapper, a Nothing Value is omitted rather than sent as zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmNumberProperty
        Inherits [Property]
        
        Private valueField As CrmNumber
        
        ''' <summary>
        ''' As in every subclass, the value element is named Value regardless of which attribute it
        ''' represents. The attribute's identity lives only in the inherited Name, so readers must
        ''' look at Name, not the element name.
        ''' </summary>
        Public Property Value() As CrmNumber
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace

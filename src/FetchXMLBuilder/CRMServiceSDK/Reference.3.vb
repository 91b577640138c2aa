' Defines data classes for records of a CRM web service: an opportunity class and five new_ entity
' classes. Each has a companion state class, so XmlSerializer can convert them to and from XML in
' the service's schema namespace. Each entity class derives from BusinessEntity and keeps one
' private backing field per record attribute, exposed through a property that only stores and
' returns it. XmlSerializer writes each property as a child element named after it. Each entity's
' statecode property takes a small StateInfo class of its own, which writes the state as element
' text plus a formattedvalue attribute. No member validates, defaults or orders anything, so those
' rules rest with the code that fills these objects; Option Strict is off here, which lets
' implicit narrowing conversions and late binding compile in this file.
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
    ''' Opportunity record class: the audit, owner and state fields shared by every entity class
    ''' here, sales attributes such as probability, estimated and actual values and dates, rating,
    ''' priority and stage, and fourteen new_-prefixed attributes. XmlType puts the type and its
    ''' child elements in the service namespace. Serializable allows runtime serialization of the
    ''' fields. DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory
    ''' code makes the designer open the class as plain code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class opportunity
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Every field is declared without an initializer, so each starts at its type's default and
        ''' only changes through the matching property setter or through deserialization.
        ''' </summary>
        Private actualclosedateField As CrmDateTime
        
        ''' <summary>
        ''' actualvalue and estimatedvalue are both CrmMoney and actualclosedate and
        ''' estimatedclosedate both CrmDateTime; the class keeps no link between the actual and
        ''' estimated pairs, so each must be set on its own.
        ''' </summary>
        Private actualvalueField As CrmMoney
        
        ''' <summary>
        ''' campaignid, createdby, modifiedby, originatingleadid, owningbusinessunit, pricelevelid
        ''' and new_opportunityid are all typed Lookup and are stored independently of one another.
        ''' </summary>
        Private campaignidField As Lookup
        
        ''' <summary>
        ''' closeprobability uses the CrmNumber wrapper rather than a plain Integer, the same type
        ''' used for new_pctlen here and for the numeric fields of new_timetrack.
        ''' </summary>
        Private closeprobabilityField As CrmNumber
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        ''' <summary>
        ''' customerid is typed Customer and ownerid is typed Owner rather than Lookup, so code that
        ''' walks this record's references has to handle these two types apart from the Lookup-typed
        ''' ones.
        ''' </summary>
        Private customeridField As Customer
        
        ''' <summary>
        ''' description and name are plain Strings. When one is Nothing, XmlSerializer leaves its
        ''' element out entirely, but an empty string is written as an empty element, so Nothing and
        ''' an empty string do not produce the same XML.
        ''' </summary>
        Private descriptionField As String
        
        Private estimatedclosedateField As CrmDateTime
        
        Private estimatedvalueField As CrmMoney
        
        ''' <summary>
        ''' isrevenuesystemcalculated and participatesinworkflow use CrmBoolean, the wrapper this
        ''' file uses for every yes/no attribute, rather than the built-in Boolean.
        ''' </summary>
        Private isrevenuesystemcalculatedField As CrmBoolean
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        Private nameField As String
        
        ''' <summary>
        ''' The new_-prefixed fields sit in alphabetical order among the rest, like every member of
        ''' every class in this file; inserting a new attribute at its sorted position keeps that
        ''' layout.
        ''' </summary>
        Private new_customernotificationdateField As CrmDateTime
        
        Private new_dateofbirthField As CrmDateTime
        
        ''' <summary>
        ''' new_diagnoses, new_patientsex, opportunityratingcode, pricingerrorcode, prioritycode and
        ''' salesstagecode are Picklist fields; the class does not check which code a Picklist
        ''' holds.
        ''' </summary>
        Private new_diagnosesField As Picklist
        
        Private new_injuredworksfirstnameField As String
        
        Private new_injuredworkslastnameField As String
        
        Private new_injurydateField As CrmDateTime
        
        ''' <summary>
        ''' new_opportunityid is a Lookup and is separate from opportunityid, the only Key-typed
        ''' field in this class, so assigning one never changes the other.
        ''' </summary>
        Private new_opportunityidField As Lookup
        
        Private new_patientsexField As Picklist
        
        ''' <summary>
        ''' new_pctlen is a CrmNumber and new_pcttext a String; no member relates the two, so each
        ''' keeps whatever was last assigned to it.
        ''' </summary>
        Private new_pctlenField As CrmNumber
        
        Private new_pcttextField As String
        
        Private new_primarycarriercontactField As String
        
        Private new_primarylanguageField As String
        
        Private new_referaldateField As CrmDateTime
        
        Private new_ssnField As String
        
        ''' <summary>
        ''' Every entity class in this file has exactly one Key-typed field, named after the class
        ''' with an id suffix; here it is opportunityid.
        ''' </summary>
        Private opportunityidField As Key
        
        Private opportunityratingcodeField As Picklist
        
        Private originatingleadidField As Lookup
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private participatesinworkflowField As CrmBoolean
        
        Private pricelevelidField As Lookup
        
        Private pricingerrorcodeField As Picklist
        
        Private prioritycodeField As Picklist
        
        Private salesstagecodeField As Picklist
        
        ''' <summary>
        ''' statecode takes the opportunity-specific OpportunityStateInfo while statuscode takes the
        ''' shared Status type. Every entity class here follows that split, so one entity's state
        ''' object cannot be assigned to another's statecode.
        ''' </summary>
        Private statecodeField As OpportunityStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' stepid is a UniqueIdentifier, a wrapper distinct from both Key and Lookup, and stepname
        ''' is a String; they are stored independently.
        ''' </summary>
        Private stepidField As UniqueIdentifier
        
        Private stepnameField As String
        
        ''' <summary>
        ''' Each property hands the backing field straight through. XmlSerializer calls the getter
        ''' when writing and the setter when reading. Without an XmlElement attribute, the element
        ''' name is the property name exactly as spelled, so this one appears as an actualclosedate
        ''' element in the service namespace.
        ''' </summary>
        Public Property actualclosedate() As CrmDateTime
            Get
                Return Me.actualclosedateField
            End Get
            Set
                ' No validation or change tracking runs in any setter, so assigning Nothing simply
                ' clears the attribute and the next serialization omits its element.
                Me.actualclosedateField = value
            End Set
        End Property
        
        Public Property actualvalue() As CrmMoney
            Get
                Return Me.actualvalueField
            End Get
            Set
                Me.actualvalueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the element name comes from the property name, renaming campaignid or any other
        ''' property here changes the XML the class writes and expects, unless an XmlElement
        ''' attribute pins the current name.
        ''' </summary>
        Public Property campaignid() As Lookup
            Get
                Return Me.campaignidField
            End Get
            Set
                Me.campaignidField = value
            End Set
        End Property
        
        Public Property closeprobability() As CrmNumber
            Get
                Return Me.closeprobabilityField
            End Get
            Set
                Me.closeprobabilityField = value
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
        ''' Only Customer-typed values can be assigned here; a Lookup held for another field of this
        ''' class will not fit without a conversion.
        ''' </summary>
        Public Property customerid() As Customer
            Get
                Return Me.customeridField
            End Get
            Set
                Me.customeridField = value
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
        
        Public Property estimatedclosedate() As CrmDateTime
            Get
                Return Me.estimatedclosedateField
            End Get
            Set
                Me.estimatedclosedateField = value
            End Set
        End Property
        
        Public Property estimatedvalue() As CrmMoney
            Get
                Return Me.estimatedvalueField
            End Get
            Set
                Me.estimatedvalueField = value
            End Set
        End Property
        
        Public Property isrevenuesystemcalculated() As CrmBoolean
            Get
                Return Me.isrevenuesystemcalculatedField
            End Get
            Set
                Me.isrevenuesystemcalculatedField = value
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
        ''' Nothing in this class requires name or any other property to be set before
        ''' serialization, so a requirement for a value must be enforced by the caller.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property new_customernotificationdate() As CrmDateTime
            Get
                Return Me.new_customernotificationdateField
            End Get
            Set
                Me.new_customernotificationdateField = value
            End Set
        End Property
        
        Public Property new_dateofbirth() As CrmDateTime
            Get
                Return Me.new_dateofbirthField
            End Get
            Set
                Me.new_dateofbirthField = value
            End Set
        End Property
        
        Public Property new_diagnoses() As Picklist
            Get
                Return Me.new_diagnosesField
            End Get
            Set
                Me.new_diagnosesField = value
            End Set
        End Property
        
        Public Property new_injuredworksfirstname() As String
            Get
                Return Me.new_injuredworksfirstnameField
            End Get
            Set
                Me.new_injuredworksfirstnameField = value
            End Set
        End Property
        
        Public Property new_injuredworkslastname() As String
            Get
                Return Me.new_injuredworkslastnameField
            End Get
            Set
                Me.new_injuredworkslastnameField = value
            End Set
        End Property
        
        Public Property new_injurydate() As CrmDateTime
            Get
                Return Me.new_injurydateField
            End Get
            Set
                Me.new_injurydateField = value
            End Set
        End Property
        
        Public Property new_opportunityid() As Lookup
            Get
                Return Me.new_opportunityidField
            End Get
            Set
                Me.new_opportunityidField = value
            End Set
        End Property
        
        Public Property new_patientsex() As Picklist
            Get
                Return Me.new_patientsexField
            End Get
            Set
                Me.new_patientsexField = value
            End Set
        End Property
        
        Public Property new_pctlen() As CrmNumber
            Get
                Return Me.new_pctlenField
            End Get
            Set
                Me.new_pctlenField = value
            End Set
        End Property
        
        Public Property new_pcttext() As String
            Get
                Return Me.new_pcttextField
            End Get
            Set
                Me.new_pcttextField = value
            End Set
        End Property
        
        Public Property new_primarycarriercontact() As String
            Get
                Return Me.new_primarycarriercontactField
            End Get
            Set
                Me.new_primarycarriercontactField = value
            End Set
        End Property
        
        Public Property new_primarylanguage() As String
            Get
                Return Me.new_primarylanguageField
            End Get
            Set
                Me.new_primarylanguageField = value
            End Set
        End Property
        
        Public Property new_referaldate() As CrmDateTime
            Get
                Return Me.new_referaldateField
            End Get
            Set
                Me.new_referaldateField = value
            End Set
        End Property
        
        Public Property new_ssn() As String
            Get
                Return Me.new_ssnField
            End Get
            Set
                Me.new_ssnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting opportunityid changes only this field; no other property reads it, so references
        ''' such as new_opportunityid keep their values.
        ''' </summary>
        Public Property opportunityid() As Key
            Get
                Return Me.opportunityidField
            End Get
            Set
                Me.opportunityidField = value
            End Set
        End Property
        
        Public Property opportunityratingcode() As Picklist
            Get
                Return Me.opportunityratingcodeField
            End Get
            Set
                Me.opportunityratingcodeField = value
            End Set
        End Property
        
        Public Property originatingleadid() As Lookup
            Get
                Return Me.originatingleadidField
            End Get
            Set
                Me.originatingleadidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ownerid returns the Owner object as stored; the setter accepts Nothing, and the element
        ''' is then omitted on the next write.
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
        
        Public Property participatesinworkflow() As CrmBoolean
            Get
                Return Me.participatesinworkflowField
            End Get
            Set
                Me.participatesinworkflowField = value
            End Set
        End Property
        
        Public Property pricelevelid() As Lookup
            Get
                Return Me.pricelevelidField
            End Get
            Set
                Me.pricelevelidField = value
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
        
        Public Property prioritycode() As Picklist
            Get
                Return Me.prioritycodeField
            End Get
            Set
                Me.prioritycodeField = value
            End Set
        End Property
        
        Public Property salesstagecode() As Picklist
            Get
                Return Me.salesstagecodeField
            End Get
            Set
                Me.salesstagecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading statecode yields the whole OpportunityStateInfo wrapper, so callers check this
        ''' property for Nothing before reading its Value. A record read from XML with no statecode
        ''' element leaves this property at its default, because XmlSerializer only sets members it
        ''' finds.
        ''' </summary>
        Public Property statecode() As OpportunityStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                Me.statecodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' statuscode uses the Status type shared by all six entity classes, unlike statecode whose
        ''' wrapper differs per class.
        ''' </summary>
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
        
        Public Property stepid() As UniqueIdentifier
            Get
                Return Me.stepidField
            End Get
            Set
                Me.stepidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' stepname is the last member of opportunity; like the rest it is a plain stored value
        ''' with no link to stepid.
        ''' </summary>
        Public Property stepname() As String
            Get
                Return Me.stepnameField
            End Get
            Set
                Me.stepnameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shapes the opportunity's statecode element: Value becomes the element's text and
    ''' formattedvalue an attribute on the same element. The class has no base type, and the entity
    ''' class only reaches it through its statecode property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class OpportunityStateInfo
        
        ''' <summary>
        ''' Holds the formattedvalue attribute text. It is never derived from valueField, so the two
        ''' can disagree if a caller sets only one; when it is Nothing no attribute is written.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' valueField is typed OpportunityState, and the XmlText mapping on Value writes it as the
        ''' element's plain text.
        ''' </summary>
        Private valueField As OpportunityState
        
        ''' <summary>
        ''' XmlAttribute maps this property to an attribute of the enclosing statecode element
        ''' instead of a child element, which leaves the element's content to Value.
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
        ''' XmlText makes Value the element's text content. XmlSerializer allows only one text
        ''' member per type, so any second piece of data on this element has to be an attribute, as
        ''' formattedvalue is.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As OpportunityState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record class for new_trials. It has the same audit, owner, state and status fields as the
    ''' other entity classes, plus nine new_-prefixed fields: dates, two Lookups, a name, a flag,
    ''' two Picklists and new_trialsid as its single Key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class new_trials
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' new_contactid and new_institutionid are both Lookup references stored independently;
        ''' setting one has no effect on the other.
        ''' </summary>
        Private new_contactidField As Lookup
        
        ''' <summary>
        ''' new_fromdate and new_todate are separate CrmDateTime fields; nothing here checks that
        ''' one comes before the other, so any ordering rule belongs to the caller.
        ''' </summary>
        Private new_fromdateField As CrmDateTime
        
        Private new_institutionidField As Lookup
        
        Private new_nameField As String
        
        ''' <summary>
        ''' new_nonintermunetrial is a CrmBoolean flag, while new_role and new_type are Picklist
        ''' codes, so these values are read through different wrapper types.
        ''' </summary>
        Private new_nonintermunetrialField As CrmBoolean
        
        Private new_roleField As Picklist
        
        Private new_todateField As CrmDateTime
        
        Private new_trialsidField As Key
        
        Private new_typeField As Picklist
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        ''' <summary>
        ''' statecodeField uses New_TrialsStateInfo. The state wrapper classes in this file share no
        ''' base type, so only this wrapper fits here.
        ''' </summary>
        Private statecodeField As New_TrialsStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' createdby, createdon, modifiedby and modifiedon have public setters like every other
        ''' property, so code can assign them and XmlSerializer will write whatever they hold.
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
        
        Public Property new_contactid() As Lookup
            Get
                Return Me.new_contactidField
            End Get
            Set
                Me.new_contactidField = value
            End Set
        End Property
        
        Public Property new_fromdate() As CrmDateTime
            Get
                Return Me.new_fromdateField
            End Get
            Set
                Me.new_fromdateField = value
            End Set
        End Property
        
        Public Property new_institutionid() As Lookup
            Get
                Return Me.new_institutionidField
            End Get
            Set
                Me.new_institutionidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' new_trials keeps its name in new_name, whereas opportunity uses name, so code that reads
        ''' a name across entities must pick the property per class.
        ''' </summary>
        Public Property new_name() As String
            Get
                Return Me.new_nameField
            End Get
            Set
                Me.new_nameField = value
            End Set
        End Property
        
        Public Property new_nonintermunetrial() As CrmBoolean
            Get
                Return Me.new_nonintermunetrialField
            End Get
            Set
                Me.new_nonintermunetrialField = value
            End Set
        End Property
        
        Public Property new_role() As Picklist
            Get
                Return Me.new_roleField
            End Get
            Set
                Me.new_roleField = value
            End Set
        End Property
        
        Public Property new_todate() As CrmDateTime
            Get
                Return Me.new_todateField
            End Get
            Set
                Me.new_todateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' new_trialsid stays at its default until a caller or deserialization assigns it; no
        ''' member creates or checks it.
        ''' </summary>
        Public Property new_trialsid() As Key
            Get
                Return Me.new_trialsidField
            End Get
            Set
                Me.new_trialsidField = value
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
        ''' Returns the New_TrialsStateInfo wrapper as stored; read Value only after checking the
        ''' property for Nothing.
        ''' </summary>
        Public Property statecode() As New_TrialsStateInfo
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
    ''' Same two-part shape as OpportunityStateInfo, with formattedvalue as an attribute and Value
    ''' as element text. Value is typed New_TrialsState, so the two wrappers produce XML of the same
    ''' form but cannot stand in for each other in code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class New_TrialsStateInfo
        
        ''' <summary>
        ''' formattedvalueField is set independently of valueField; neither property updates the
        ''' other.
        ''' </summary>
        Private formattedvalueField As String
        
        Private valueField As New_TrialsState
        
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
        ''' Writes the New_TrialsState value as the statecode element's text; on reading, the
        ''' element text is parsed back into this property.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_TrialsState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record class for new_timetrack, which has the most new_-prefixed fields in this file: thirty
    ''' in all. They cover dates and Picklist times, numbers, money amounts, several CrmBoolean
    ''' flags, three service-code fields of different types and a CrmFloat, keyed by
    ''' new_timetrackid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class new_timetrack
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' new_approved, new_rejected, new_submit, new_emergency, new_expense, new_nonbillable and
        ''' new_ot are independent CrmBoolean fields; no member here relates their values.
        ''' </summary>
        Private new_approvedField As CrmBoolean
        
        Private new_billField As CrmNumber
        
        ''' <summary>
        ''' new_caseidid is a Lookup reference, while new_contractno and new_customerno beside it
        ''' are CrmNumber values rather than references.
        ''' </summary>
        Private new_caseididField As Lookup
        
        Private new_contractnoField As CrmNumber
        
        Private new_customernoField As CrmNumber
        
        Private new_customerpoField As String
        
        ''' <summary>
        ''' new_date, new_start and new_end are CrmDateTime fields, and new_starttime and
        ''' new_endtime are Picklists. No property derives one from another, so each has to be set
        ''' on its own.
        ''' </summary>
        Private new_dateField As CrmDateTime
        
        Private new_descriptionField As String
        
        Private new_emergencyField As CrmBoolean
        
        Private new_endField As CrmDateTime
        
        Private new_endtimeField As Picklist
        
        Private new_expenseField As CrmBoolean
        
        Private new_exportswField As CrmDateTime
        
        Private new_internalcommentsField As String
        
        Private new_nameField As String
        
        Private new_nonbillableField As CrmBoolean
        
        Private new_otField As CrmBoolean
        
        ''' <summary>
        ''' new_qty, new_qtyamount, new_rateapplied and new_timeunits are stored exactly as given.
        ''' No property computes an amount from a quantity and a rate, so any total must be assigned
        ''' explicitly.
        ''' </summary>
        Private new_qtyField As CrmNumber
        
        Private new_qtyamountField As CrmMoney
        
        Private new_rateappliedField As CrmMoney
        
        Private new_rejectedField As CrmBoolean
        
        ''' <summary>
        ''' new_servciecodeluid (Lookup), new_servicecode (Picklist) and new_sevicecodelookup
        ''' (String) are three separately typed fields. XmlSerializer takes each element name from
        ''' the property name, so these names must be used exactly as spelled.
        ''' </summary>
        Private new_servciecodeluidField As Lookup
        
        Private new_servicecodeField As Picklist
        
        Private new_sevicecodelookupField As String
        
        Private new_startField As CrmDateTime
        
        Private new_starttimeField As Picklist
        
        Private new_submitField As CrmBoolean
        
        Private new_textboxdescField As String
        
        Private new_timetrackidField As Key
        
        ''' <summary>
        ''' new_timeunits is the only CrmFloat field in this file; every other numeric attribute
        ''' here uses CrmNumber or CrmMoney.
        ''' </summary>
        Private new_timeunitsField As CrmFloat
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_TimeTrackStateInfo
        
        Private statuscodeField As Status
        
        ''' <summary>
        ''' The audit, owner and state properties of new_timetrack match those of the other entity
        ''' classes in name and type, apart from statecode's own wrapper.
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
        
        Public Property new_approved() As CrmBoolean
            Get
                Return Me.new_approvedField
            End Get
            Set
                Me.new_approvedField = value
            End Set
        End Property
        
        Public Property new_bill() As CrmNumber
            Get
                Return Me.new_billField
            End Get
            Set
                Me.new_billField = value
            End Set
        End Property
        
        ''' <summary>
        ''' new_caseidid accepts only a Lookup; the property performs no check on which record it
        ''' references.
        ''' </summary>
        Public Property new_caseidid() As Lookup
            Get
                Return Me.new_caseididField
            End Get
            Set
                Me.new_caseididField = value
            End Set
        End Property
        
        Public Property new_contractno() As CrmNumber
            Get
                Return Me.new_contractnoField
            End Get
            Set
                Me.new_contractnoField = value
            End Set
        End Property
        
        Public Property new_customerno() As CrmNumber
            Get
                Return Me.new_customernoField
            End Get
            Set
                Me.new_customernoField = value
            End Set
        End Property
        
        Public Property new_customerpo() As String
            Get
                Return Me.new_customerpoField
            End Get
            Set
                Me.new_customerpoField = value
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
        
        Public Property new_emergency() As CrmBoolean
            Get
                Return Me.new_emergencyField
            End Get
            Set
                Me.new_emergencyField = value
            End Set
        End Property
        
        Public Property new_end() As CrmDateTime
            Get
                Return Me.new_endField
            End Get
            Set
                Me.new_endField = value
            End Set
        End Property
        
        Public Property new_endtime() As Picklist
            Get
                Return Me.new_endtimeField
            End Get
            Set
                Me.new_endtimeField = value
            End Set
        End Property
        
        Public Property new_expense() As CrmBoolean
            Get
                Return Me.new_expenseField
            End Get
            Set
                Me.new_expenseField = value
            End Set
        End Property
        
        Public Property new_exportsw() As CrmDateTime
            Get
                Return Me.new_exportswField
            End Get
            Set
                Me.new_exportswField = value
            End Set
        End Property
        
        Public Property new_internalcomments() As String
            Get
                Return Me.new_internalcommentsField
            End Get
            Set
                Me.new_internalcommentsField = value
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
        
        Public Property new_nonbillable() As CrmBoolean
            Get
                Return Me.new_nonbillableField
            End Get
            Set
                Me.new_nonbillableField = value
            End Set
        End Property
        
        Public Property new_ot() As CrmBoolean
            Get
                Return Me.new_otField
            End Get
            Set
                Me.new_otField = value
            End Set
        End Property
        
        Public Property new_qty() As CrmNumber
            Get
                Return Me.new_qtyField
            End Get
            Set
                Me.new_qtyField = value
            End Set
        End Property
        
        Public Property new_qtyamount() As CrmMoney
            Get
                Return Me.new_qtyamountField
            End Get
            Set
                Me.new_qtyamountField = value
            End Set
        End Property
        
        Public Property new_rateapplied() As CrmMoney
            Get
                Return Me.new_rateappliedField
            End Get
            Set
                Me.new_rateappliedField = value
            End Set
        End Property
        
        Public Property new_rejected() As CrmBoolean
            Get
                Return Me.new_rejectedField
            End Get
            Set
                Me.new_rejectedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Renaming this property would change the element name written to and expected from the
        ''' service, so a different spelling needs an XmlElement attribute that keeps the current
        ''' name.
        ''' </summary>
        Public Property new_servciecodeluid() As Lookup
            Get
                Return Me.new_servciecodeluidField
            End Get
            Set
                Me.new_servciecodeluidField = value
            End Set
        End Property
        
        Public Property new_servicecode() As Picklist
            Get
                Return Me.new_servicecodeField
            End Get
            Set
                Me.new_servicecodeField = value
            End Set
        End Property
        
        Public Property new_sevicecodelookup() As String
            Get
                Return Me.new_sevicecodelookupField
            End Get
            Set
                Me.new_sevicecodelookupField = value
            End Set
        End Property
        
        Public Property new_start() As CrmDateTime
            Get
                Return Me.new_startField
            End Get
            Set
                Me.new_startField = value
            End Set
        End Property
        
        Public Property new_starttime() As Picklist
            Get
                Return Me.new_starttimeField
            End Get
            Set
                Me.new_starttimeField = value
            End Set
        End Property
        
        Public Property new_submit() As CrmBoolean
            Get
                Return Me.new_submitField
            End Get
            Set
                Me.new_submitField = value
            End Set
        End Property
        
        Public Property new_textboxdesc() As String
            Get
                Return Me.new_textboxdescField
            End Get
            Set
                Me.new_textboxdescField = value
            End Set
        End Property
        
        Public Property new_timetrackid() As Key
            Get
                Return Me.new_timetrackidField
            End Get
            Set
                Me.new_timetrackidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the CrmFloat as stored; when it is Nothing the element is left out of the
        ''' serialized record.
        ''' </summary>
        Public Property new_timeunits() As CrmFloat
            Get
                Return Me.new_timeunitsField
            End Get
            Set
                Me.new_timeunitsField = value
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
        ''' Takes only New_TimeTrackStateInfo; a record read without a statecode element leaves this
        ''' property at its default.
        ''' </summary>
        Public Property statecode() As New_TimeTrackStateInfo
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
    ''' State wrapper for new_timetrack, with the same attribute-plus-text mapping as the other
    ''' StateInfo classes and Value typed New_TimeTrackState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class New_TimeTrackStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_TimeTrackState
        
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
        Public Property Value() As New_TimeTrackState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record class for new_submitted, with a CrmMoney amount, a Picklist approval code, a
    ''' CrmBoolean payments flag, a contact Lookup, a date, a description and a name, keyed by
    ''' new_submittedid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class new_submitted
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' new_amountapproved is a CrmMoney value, the same wrapper used for amounts in opportunity
        ''' and new_timetrack.
        ''' </summary>
        Private new_amountapprovedField As CrmMoney
        
        ''' <summary>
        ''' Here new_approved is a Picklist, while new_timetrack declares new_approved as
        ''' CrmBoolean, so code shared across entities cannot treat same-named properties as one
        ''' type.
        ''' </summary>
        Private new_approvedField As Picklist
        
        Private new_contactidField As Lookup
        
        Private new_dateField As CrmDateTime
        
        Private new_descriptionField As String
        
        ''' <summary>
        ''' new_multiplepayments is a single CrmBoolean; the class holds no list of payments and no
        ''' count.
        ''' </summary>
        Private new_multiplepaymentsField As CrmBoolean
        
        Private new_nameField As String
        
        Private new_submittedidField As Key
        
        Private new_typeField As Picklist
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_SubmittedStateInfo
        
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
        ''' Returns the CrmMoney as stored; no member compares it with any other amount.
        ''' </summary>
        Public Property new_amountapproved() As CrmMoney
            Get
                Return Me.new_amountapprovedField
            End Get
            Set
                Me.new_amountapprovedField = value
            End Set
        End Property
        
        Public Property new_approved() As Picklist
            Get
                Return Me.new_approvedField
            End Get
            Set
                Me.new_approvedField = value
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
        
        Public Property new_multiplepayments() As CrmBoolean
            Get
                Return Me.new_multiplepaymentsField
            End Get
            Set
                Me.new_multiplepaymentsField = value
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
        ''' new_submittedid is this class's only Key; nothing here generates it.
        ''' </summary>
        Public Property new_submittedid() As Key
            Get
                Return Me.new_submittedidField
            End Get
            Set
                Me.new_submittedidField = value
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
        ''' Takes only New_SubmittedStateInfo, in line with the one-wrapper-per-entity rule that
        ''' every class here follows.
        ''' </summary>
        Public Property statecode() As New_SubmittedStateInfo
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
    ''' State wrapper for new_submitted. formattedvalue is written as an attribute and Value, typed
    ''' New_SubmittedState, as the element's text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class New_SubmittedStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_SubmittedState
        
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
        ''' Only one XmlText member is allowed per type, so Value alone fills the element's content.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_SubmittedState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record class for new_sitecontact, which refers to three other records through Lookups
    ''' (new_companyid, new_contactid and new_siteid). It also holds phone and name strings and is
    ''' keyed by new_sitecontactid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class new_sitecontact
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' The three Lookup fields are stored independently; setting new_companyid does not fill or
        ''' check new_contactid or new_siteid.
        ''' </summary>
        Private new_companyidField As Lookup
        
        Private new_contactidField As Lookup
        
        Private new_contactphoneField As String
        
        Private new_nameField As String
        
        Private new_sitecontactidField As Key
        
        ''' <summary>
        ''' new_siteid here is a Lookup, whereas in new_site the same name is that class's Key, so
        ''' the two cannot be assigned to each other without converting between the types.
        ''' </summary>
        Private new_siteidField As Lookup
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_SiteContactStateInfo
        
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
        
        Public Property new_companyid() As Lookup
            Get
                Return Me.new_companyidField
            End Get
            Set
                Me.new_companyidField = value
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
        ''' new_contactphone is a plain String with no format check; an empty string is still
        ''' written as an empty element, while Nothing leaves it out.
        ''' </summary>
        Public Property new_contactphone() As String
            Get
                Return Me.new_contactphoneField
            End Get
            Set
                Me.new_contactphoneField = value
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
        ''' new_sitecontactid is this class's Key and is distinct from the Lookup-typed new_siteid.
        ''' </summary>
        Public Property new_sitecontactid() As Key
            Get
                Return Me.new_sitecontactidField
            End Get
            Set
                Me.new_sitecontactidField = value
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
        ''' Takes only New_SiteContactStateInfo; check for Nothing before reading its Value.
        ''' </summary>
        Public Property statecode() As New_SiteContactStateInfo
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
    ''' State wrapper for new_sitecontact, mapping formattedvalue to an attribute and Value, typed
    ''' New_SiteContactState, to the element text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class New_SiteContactStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_SiteContactState
        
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
        Public Property Value() As New_SiteContactState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record class for new_site, with a customer Lookup, name, phone and new_stieno strings, and
    ''' new_siteid as its Key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class new_site
        Inherits BusinessEntity
        
        Private createdbyField As Lookup
        
        Private createdonField As CrmDateTime
        
        Private modifiedbyField As Lookup
        
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' new_customerid is a Lookup, unlike opportunity's customerid, which uses the Customer
        ''' type, so one cannot be copied into the other directly.
        ''' </summary>
        Private new_customeridField As Lookup
        
        Private new_nameField As String
        
        Private new_phoneField As String
        
        Private new_siteidField As Key
        
        ''' <summary>
        ''' new_stieno is a String, so leading zeros or letters are kept exactly as entered, unlike
        ''' the CrmNumber fields on new_timetrack.
        ''' </summary>
        Private new_stienoField As String
        
        Private owneridField As Owner
        
        Private owningbusinessunitField As Lookup
        
        Private statecodeField As New_SiteStateInfo
        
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
        
        Public Property new_customerid() As Lookup
            Get
                Return Me.new_customeridField
            End Get
            Set
                Me.new_customeridField = value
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
        
        Public Property new_phone() As String
            Get
                Return Me.new_phoneField
            End Get
            Set
                Me.new_phoneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' new_siteid is this class's Key; new_sitecontact refers to a site through its own
        ''' Lookup-typed new_siteid, and nothing in these classes copies one into the other.
        ''' </summary>
        Public Property new_siteid() As Key
            Get
                Return Me.new_siteidField
            End Get
            Set
                Me.new_siteidField = value
            End Set
        End Property
        
        Public Property new_stieno() As String
            Get
                Return Me.new_stienoField
            End Get
            Set
                Me.new_stienoField = value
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
        ''' Takes only New_SiteStateInfo; the wrapper is created only when a caller assigns one or
        ''' the XML contains a statecode element.
        ''' </summary>
        Public Property statecode() As New_SiteStateInfo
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
    ''' State wrapper for new_site, the same shape as the other StateInfo classes, with Value typed
    ''' New_SiteState; it is the only type that new_site's statecode property accepts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class New_SiteStateInfo
        
        Private formattedvalueField As String
        
        Private valueField As New_SiteState
        
        ''' <summary>
        ''' When formattedvalue is Nothing, no attribute is written, and the statecode element
        ''' carries only its text.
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
        ''' Value is written as element text and read back from it. If the statecode element is
        ''' missing from a record, this wrapper is never created and the entity's statecode stays at
        ''' its default.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As New_SiteState
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
End Namespace

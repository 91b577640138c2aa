' Defines the data classes exchanged with a CRM web service as XML. Eight entity classes
' (wfprocessinstance, wfprocess, usersettings, uomschedule, uom, territory, template, team) derive
' from BusinessEntity. Small wrapper classes (UniqueIdentifier, Picklist, CrmBoolean, CrmDecimal,
' EntityNameReference and two state-info types) serve as property types, alongside Lookup,
' CrmDateTime, CrmNumber, Key and Owner. Every class only keeps values in private backing fields
' behind plain read/write properties, with no logic, validation or shared state. XmlSerializer
' maps each property to a child element, or to an attribute or text node where marked, in the
' namespace given by XmlType. Property names and types are therefore the wire format. Callers may
' fill properties in any order before a message is serialized.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK

    ''' <summary>
    ''' These attributes repeat on every class here. Serializable permits runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over the trivial accessors.
    ''' DesignerCategory("code") keeps the file opening as code rather than in a designer. XmlType
    ''' puts the type and its unattributed child elements in the service namespace, so editing that
    ''' URI stops the XML from matching what the service reads and writes. This class holds a
    ''' process-instance record whose properties are all reference types, so any left at Nothing is
    ''' omitted from the serialized element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class wfprocessinstance
        Inherits BusinessEntity
        ''' <summary>
        ''' Backing fields start as Nothing; XmlSerializer writes no element for a Nothing reference
        ''' member, so only assigned properties reach the message.
        ''' </summary>
        Private businessunitidField As Lookup

        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        Private currentstepidField As Lookup

        Private lastactivityonField As CrmDateTime

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        ''' <summary>
        ''' Typed as UniqueIdentifier rather than Lookup, so it serializes as an optional IsNull
        ''' attribute plus Guid text, unlike the Lookup-typed references around it.
        ''' </summary>
        Private objectidField As UniqueIdentifier

        ''' <summary>
        ''' Plain string with no IsNull marker: Nothing omits the element entirely, while an empty
        ''' string still writes an empty element.
        ''' </summary>
        Private objecttypeField As String

        Private parentidField As Lookup

        Private processidField As Lookup

        ''' <summary>
        ''' The only Key-typed field in this class; processid, by contrast, is a Lookup here.
        ''' </summary>
        Private processinstanceidField As Key

        Private startedbyField As Lookup

        Private startedonField As CrmDateTime

        ''' <summary>
        ''' Uses the instance-specific state wrapper, whose enum type differs from the one in
        ''' wfprocess.statecode, so the two are not interchangeable.
        ''' </summary>
        Private statecodeField As WFProcessInstanceStateInfo

        Private stepcounterField As CrmNumber

        Private usercontextField As Lookup

        ''' <summary>
        ''' Element names come from property names exactly as written, lowercase included; renaming
        ''' a property changes the XML element and the service will no longer match it.
        ''' </summary>
        Public Property businessunitid() As Lookup
            Get
                Return Me.businessunitidField
            End Get
            Set(ByVal value As Lookup)
                Me.businessunitidField = value
            End Set
        End Property

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property currentstepid() As Lookup
            Get
                Return Me.currentstepidField
            End Get
            Set(ByVal value As Lookup)
                Me.currentstepidField = value
            End Set
        End Property

        Public Property lastactivityon() As CrmDateTime
            Get
                Return Me.lastactivityonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.lastactivityonField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the UniqueIdentifier directly; to mark it null on the wire, set both IsNull and
        ''' IsNullSpecified on the wrapper, not just IsNull.
        ''' </summary>
        Public Property objectid() As UniqueIdentifier
            Get
                Return Me.objectidField
            End Get
            Set(ByVal value As UniqueIdentifier)
                Me.objectidField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a plain text element; no check is made that the string names a real entity
        ''' type.
        ''' </summary>
        Public Property objecttype() As String
            Get
                Return Me.objecttypeField
            End Get
            Set(ByVal value As String)
                Me.objecttypeField = value
            End Set
        End Property

        Public Property parentid() As Lookup
            Get
                Return Me.parentidField
            End Get
            Set(ByVal value As Lookup)
                Me.parentidField = value
            End Set
        End Property

        ''' <summary>
        ''' Lookup-typed here, whereas wfprocess exposes processid as a Key.
        ''' </summary>
        Public Property processid() As Lookup
            Get
                Return Me.processidField
            End Get
            Set(ByVal value As Lookup)
                Me.processidField = value
            End Set
        End Property

        Public Property processinstanceid() As Key
            Get
                Return Me.processinstanceidField
            End Get
            Set(ByVal value As Key)
                Me.processinstanceidField = value
            End Set
        End Property

        Public Property startedby() As Lookup
            Get
                Return Me.startedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.startedbyField = value
            End Set
        End Property

        Public Property startedon() As CrmDateTime
            Get
                Return Me.startedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.startedonField = value
            End Set
        End Property

        ''' <summary>
        ''' Getting this returns the stored wrapper itself, so changing its Value or formattedvalue
        ''' alters this entity's state without calling the setter.
        ''' </summary>
        Public Property statecode() As WFProcessInstanceStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set(ByVal value As WFProcessInstanceStateInfo)
                Me.statecodeField = value
            End Set
        End Property

        Public Property stepcounter() As CrmNumber
            Get
                Return Me.stepcounterField
            End Get
            Set(ByVal value As CrmNumber)
                Me.stepcounterField = value
            End Set
        End Property

        Public Property usercontext() As Lookup
            Get
                Return Me.usercontextField
            End Get
            Set(ByVal value As Lookup)
                Me.usercontextField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a Guid as element text with an optional IsNull attribute, for example an element
    ''' carrying IsNull="true" or just the Guid string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class UniqueIdentifier
        ''' <summary>
        ''' Only written to XML when isNullFieldSpecified is True.
        ''' </summary>
        Private isNullField As Boolean

        ''' <summary>
        ''' Pairs with IsNull through XmlSerializer's XxxSpecified convention: it decides whether
        ''' the IsNull attribute is emitted, and is set when one is read.
        ''' </summary>
        Private isNullFieldSpecified As Boolean

        Private valueField As System.Guid

        ''' <summary>
        ''' Written only when IsNullSpecified is True. For example, IsNull = True with
        ''' IsNullSpecified left False produces an element with the Guid text and no IsNull
        ''' attribute, so set both together.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property IsNull() As Boolean
            Get
                Return Me.isNullField
            End Get
            Set(ByVal value As Boolean)
                Me.isNullField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer consults it on write and
        ''' sets it to True on read when an IsNull attribute is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isNullFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes the Guid the element's text in the standard hyphenated form. As a
        ''' structure it is always written, even when IsNull is True.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As System.Guid
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As System.Guid)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries a process-instance state as element text plus an optional display attribute; unlike
    ''' the IsNull wrappers it has no Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class WFProcessInstanceStateInfo
        ''' <summary>
        ''' A Nothing string attribute is omitted by XmlSerializer, so this only appears when
        ''' assigned.
        ''' </summary>
        Private formattedvalueField As String

        ''' <summary>
        ''' Enum-typed, so the text node holds the enum member's XML name rather than its number.
        ''' </summary>
        Private valueField As WFProcessInstanceState

        ''' <summary>
        ''' Serialized as an attribute named formattedvalue on the state element; reading fills it
        ''' from that attribute without validating it against Value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set(ByVal value As String)
                Me.formattedvalueField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText holds the enum as the element's text; since it is a value type it is always
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As WFProcessInstanceState
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As WFProcessInstanceState)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a process definition record. Like the other entities it inherits BusinessEntity and
    ''' adds only field-backed properties; its statecode uses WFProcessStateInfo rather than the
    ''' instance state wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class wfprocess
        Inherits BusinessEntity
        Private businessunitidField As Lookup

        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        Private descriptionField As String

        Private entitytypeField As String

        ''' <summary>
        ''' Picklist values carry an integer as text and an optional name attribute.
        ''' </summary>
        Private eventtypecodeField As Picklist

        Private initialstepidField As Lookup

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        Private nameField As String

        ''' <summary>
        ''' CrmNumber wrapper; its contents are defined outside this file.
        ''' </summary>
        Private priorityField As CrmNumber

        Private processcodeField As Picklist

        ''' <summary>
        ''' Key-typed here, while wfprocessinstance refers to the same name through a Lookup.
        ''' </summary>
        Private processidField As Key

        Private processtypecodeField As Picklist

        Private processtypeversionField As CrmNumber

        ''' <summary>
        ''' Uses the WFProcessState enum wrapper, distinct from WFProcessInstanceStateInfo.
        ''' </summary>
        Private statecodeField As WFProcessStateInfo

        Private usercontextField As Lookup

        Public Property businessunitid() As Lookup
            Get
                Return Me.businessunitidField
            End Get
            Set(ByVal value As Lookup)
                Me.businessunitidField = value
            End Set
        End Property

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property entitytype() As String
            Get
                Return Me.entitytypeField
            End Get
            Set(ByVal value As String)
                Me.entitytypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Picklist object; editing its Value or name changes this entity's data
        ''' in place.
        ''' </summary>
        Public Property eventtypecode() As Picklist
            Get
                Return Me.eventtypecodeField
            End Get
            Set(ByVal value As Picklist)
                Me.eventtypecodeField = value
            End Set
        End Property

        Public Property initialstepid() As Lookup
            Get
                Return Me.initialstepidField
            End Get
            Set(ByVal value As Lookup)
                Me.initialstepidField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain string element; Nothing omits it, an empty string writes an empty element.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property priority() As CrmNumber
            Get
                Return Me.priorityField
            End Get
            Set(ByVal value As CrmNumber)
                Me.priorityField = value
            End Set
        End Property

        Public Property processcode() As Picklist
            Get
                Return Me.processcodeField
            End Get
            Set(ByVal value As Picklist)
                Me.processcodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Key-typed property; assigning Nothing removes the element from the serialized output.
        ''' </summary>
        Public Property processid() As Key
            Get
                Return Me.processidField
            End Get
            Set(ByVal value As Key)
                Me.processidField = value
            End Set
        End Property

        Public Property processtypecode() As Picklist
            Get
                Return Me.processtypecodeField
            End Get
            Set(ByVal value As Picklist)
                Me.processtypecodeField = value
            End Set
        End Property

        Public Property processtypeversion() As CrmNumber
            Get
                Return Me.processtypeversionField
            End Get
            Set(ByVal value As CrmNumber)
                Me.processtypeversionField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter replaces the whole wrapper; to change only the state, edit Value on the
        ''' returned object.
        ''' </summary>
        Public Property statecode() As WFProcessStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set(ByVal value As WFProcessStateInfo)
                Me.statecodeField = value
            End Set
        End Property

        Public Property usercontext() As Lookup
            Get
                Return Me.usercontextField
            End Get
            Set(ByVal value As Lookup)
                Me.usercontextField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Integer choice wrapper. For example Value = 3, name = "x", IsNullSpecified = False
    ''' serializes as an element with name="x" and text 3, with no IsNull attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class Picklist
        ''' <summary>
        ''' Emitted only when isNullFieldSpecified is True.
        ''' </summary>
        Private isNullField As Boolean

        ''' <summary>
        ''' XxxSpecified companion for IsNull; XmlSerializer checks it before writing the attribute
        ''' and sets it when the attribute is read.
        ''' </summary>
        Private isNullFieldSpecified As Boolean

        ''' <summary>
        ''' Written as the name attribute when not Nothing; it is not checked against Value.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Integer default is 0, and it is always written as text even when IsNull is True.
        ''' </summary>
        Private valueField As Integer

        ''' <summary>
        ''' Needs IsNullSpecified = True to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property IsNull() As Boolean
            Get
                Return Me.isNullField
            End Get
            Set(ByVal value As Boolean)
                Me.isNullField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this control flag out of the serialized element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isNullFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Optional attribute; a Nothing value leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' The integer is written as the element's text using invariant formatting, e.g. -1 becomes
        ''' "-1".
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Integer
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Integer)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' State wrapper for process definitions, shaped like WFProcessInstanceStateInfo but holding
    ''' the WFProcessState enum.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class WFProcessStateInfo
        ''' <summary>
        ''' Optional display text; omitted when Nothing.
        ''' </summary>
        Private formattedvalueField As String

        ''' <summary>
        ''' Enum value written as its XML member name in the element text.
        ''' </summary>
        Private valueField As WFProcessState

        ''' <summary>
        ''' Serialized as an attribute, so it must not contain structure; special characters are
        ''' escaped by XmlSerializer.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set(ByVal value As String)
                Me.formattedvalueField = value
            End Set
        End Property

        ''' <summary>
        ''' Always emitted because enums are value types.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As WFProcessState
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As WFProcessState)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds per-user settings. Almost all numeric settings use CrmNumber, and the time-zone rule
    ''' is spread over separate daylight and standard groups of fields. businessunitid here is a
    ''' UniqueIdentifier, not a Lookup as in the other entities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class usersettings
        Inherits BusinessEntity
        ''' <summary>
        ''' CrmNumber; any constraints on its value are not enforced here.
        ''' </summary>
        Private advancedfindstartupmodeField As CrmNumber

        ''' <summary>
        ''' UniqueIdentifier rather than Lookup, so it serializes as Guid text plus optional IsNull.
        ''' </summary>
        Private businessunitidField As UniqueIdentifier

        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        ''' <summary>
        ''' CrmNumber setting; no range is checked in this class.
        ''' </summary>
        Private defaultcalendarviewField As CrmNumber

        Private homepageareaField As String

        Private homepagesubareaField As String

        ''' <summary>
        ''' CrmBoolean wrapper, written as true or false text with optional IsNull and name
        ''' attributes.
        ''' </summary>
        Private ignoreunsolicitedemailField As CrmBoolean

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        Private nexttrackingnumberField As CrmNumber

        ''' <summary>
        ''' Stored as given; nothing here limits the number.
        ''' </summary>
        Private paginglimitField As CrmNumber

        ''' <summary>
        ''' The one Key-typed field in usersettings.
        ''' </summary>
        Private systemuseridField As Key

        ''' <summary>
        ''' Time-zone fields are independent CrmNumber values; nothing here keeps them consistent
        ''' with timezonecode or with each other.
        ''' </summary>
        Private timezonebiasField As CrmNumber

        Private timezonecodeField As CrmNumber

        ''' <summary>
        ''' Start of the daylight group of fields: bias plus day, day of week, hour, minute, month,
        ''' second and year, each a separate CrmNumber.
        ''' </summary>
        Private timezonedaylightbiasField As CrmNumber

        Private timezonedaylightdayField As CrmNumber

        Private timezonedaylightdayofweekField As CrmNumber

        Private timezonedaylighthourField As CrmNumber

        Private timezonedaylightminuteField As CrmNumber

        Private timezonedaylightmonthField As CrmNumber

        Private timezonedaylightsecondField As CrmNumber

        Private timezonedaylightyearField As CrmNumber

        ''' <summary>
        ''' Standard-time counterpart group mirroring the daylight fields one for one.
        ''' </summary>
        Private timezonestandardbiasField As CrmNumber

        Private timezonestandarddayField As CrmNumber

        Private timezonestandarddayofweekField As CrmNumber

        Private timezonestandardhourField As CrmNumber

        Private timezonestandardminuteField As CrmNumber

        Private timezonestandardmonthField As CrmNumber

        Private timezonestandardsecondField As CrmNumber

        Private timezonestandardyearField As CrmNumber

        Private trackingtokenidField As CrmNumber

        Private userprofileField As String

        ''' <summary>
        ''' Work-day start and stop are plain strings; no time format is parsed or checked here.
        ''' </summary>
        Private workdaystarttimeField As String

        Private workdaystoptimeField As String

        ''' <summary>
        ''' Returns the stored wrapper object itself, so edits to it apply to these settings
        ''' directly.
        ''' </summary>
        Public Property advancedfindstartupmode() As CrmNumber
            Get
                Return Me.advancedfindstartupmodeField
            End Get
            Set(ByVal value As CrmNumber)
                Me.advancedfindstartupmodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Set the wrapper's IsNullSpecified along with IsNull, or a null marker will not be sent.
        ''' </summary>
        Public Property businessunitid() As UniqueIdentifier
            Get
                Return Me.businessunitidField
            End Get
            Set(ByVal value As UniqueIdentifier)
                Me.businessunitidField = value
            End Set
        End Property

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property defaultcalendarview() As CrmNumber
            Get
                Return Me.defaultcalendarviewField
            End Get
            Set(ByVal value As CrmNumber)
                Me.defaultcalendarviewField = value
            End Set
        End Property

        Public Property homepagearea() As String
            Get
                Return Me.homepageareaField
            End Get
            Set(ByVal value As String)
                Me.homepageareaField = value
            End Set
        End Property

        Public Property homepagesubarea() As String
            Get
                Return Me.homepagesubareaField
            End Get
            Set(ByVal value As String)
                Me.homepagesubareaField = value
            End Set
        End Property

        ''' <summary>
        ''' Replacing the CrmBoolean object is the only way to swap it; editing its Value changes it
        ''' in place.
        ''' </summary>
        Public Property ignoreunsolicitedemail() As CrmBoolean
            Get
                Return Me.ignoreunsolicitedemailField
            End Get
            Set(ByVal value As CrmBoolean)
                Me.ignoreunsolicitedemailField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        Public Property nexttrackingnumber() As CrmNumber
            Get
                Return Me.nexttrackingnumberField
            End Get
            Set(ByVal value As CrmNumber)
                Me.nexttrackingnumberField = value
            End Set
        End Property

        Public Property paginglimit() As CrmNumber
            Get
                Return Me.paginglimitField
            End Get
            Set(ByVal value As CrmNumber)
                Me.paginglimitField = value
            End Set
        End Property

        ''' <summary>
        ''' Key-typed; leaving it Nothing omits the element.
        ''' </summary>
        Public Property systemuserid() As Key
            Get
                Return Me.systemuseridField
            End Get
            Set(ByVal value As Key)
                Me.systemuseridField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing drops the element from the output rather than sending a null marker.
        ''' </summary>
        Public Property timezonebias() As CrmNumber
            Get
                Return Me.timezonebiasField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonebiasField = value
            End Set
        End Property

        Public Property timezonecode() As CrmNumber
            Get
                Return Me.timezonecodeField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonecodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Part of the daylight group; set the related daylight fields together when changing the
        ''' rule, as nothing here does it.
        ''' </summary>
        Public Property timezonedaylightbias() As CrmNumber
            Get
                Return Me.timezonedaylightbiasField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightbiasField = value
            End Set
        End Property

        Public Property timezonedaylightday() As CrmNumber
            Get
                Return Me.timezonedaylightdayField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightdayField = value
            End Set
        End Property

        Public Property timezonedaylightdayofweek() As CrmNumber
            Get
                Return Me.timezonedaylightdayofweekField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightdayofweekField = value
            End Set
        End Property

        Public Property timezonedaylighthour() As CrmNumber
            Get
                Return Me.timezonedaylighthourField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylighthourField = value
            End Set
        End Property

        Public Property timezonedaylightminute() As CrmNumber
            Get
                Return Me.timezonedaylightminuteField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightminuteField = value
            End Set
        End Property

        Public Property timezonedaylightmonth() As CrmNumber
            Get
                Return Me.timezonedaylightmonthField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightmonthField = value
            End Set
        End Property

        Public Property timezonedaylightsecond() As CrmNumber
            Get
                Return Me.timezonedaylightsecondField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightsecondField = value
            End Set
        End Property

        Public Property timezonedaylightyear() As CrmNumber
            Get
                Return Me.timezonedaylightyearField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonedaylightyearField = value
            End Set
        End Property

        ''' <summary>
        ''' Part of the standard-time group; like the daylight fields it is stored without
        ''' cross-checks.
        ''' </summary>
        Public Property timezonestandardbias() As CrmNumber
            Get
                Return Me.timezonestandardbiasField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandardbiasField = value
            End Set
        End Property

        Public Property timezonestandardday() As CrmNumber
            Get
                Return Me.timezonestandarddayField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandarddayField = value
            End Set
        End Property

        Public Property timezonestandarddayofweek() As CrmNumber
            Get
                Return Me.timezonestandarddayofweekField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandarddayofweekField = value
            End Set
        End Property

        Public Property timezonestandardhour() As CrmNumber
            Get
                Return Me.timezonestandardhourField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandardhourField = value
            End Set
        End Property

        Public Property timezonestandardminute() As CrmNumber
            Get
                Return Me.timezonestandardminuteField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandardminuteField = value
            End Set
        End Property

        Public Property timezonestandardmonth() As CrmNumber
            Get
                Return Me.timezonestandardmonthField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandardmonthField = value
            End Set
        End Property

        Public Property timezonestandardsecond() As CrmNumber
            Get
                Return Me.timezonestandardsecondField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandardsecondField = value
            End Set
        End Property

        Public Property timezonestandardyear() As CrmNumber
            Get
                Return Me.timezonestandardyearField
            End Get
            Set(ByVal value As CrmNumber)
                Me.timezonestandardyearField = value
            End Set
        End Property

        Public Property trackingtokenid() As CrmNumber
            Get
                Return Me.trackingtokenidField
            End Get
            Set(ByVal value As CrmNumber)
                Me.trackingtokenidField = value
            End Set
        End Property

        Public Property userprofile() As String
            Get
                Return Me.userprofileField
            End Get
            Set(ByVal value As String)
                Me.userprofileField = value
            End Set
        End Property

        ''' <summary>
        ''' Any string is accepted; an empty string still writes an empty element.
        ''' </summary>
        Public Property workdaystarttime() As String
            Get
                Return Me.workdaystarttimeField
            End Get
            Set(ByVal value As String)
                Me.workdaystarttimeField = value
            End Set
        End Property

        ''' <summary>
        ''' Plain string, independent of workdaystarttime; no ordering between them is checked.
        ''' </summary>
        Public Property workdaystoptime() As String
            Get
                Return Me.workdaystoptimeField
            End Get
            Set(ByVal value As String)
                Me.workdaystoptimeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Boolean wrapper. For example Value = True with IsNullSpecified False writes the text true
    ''' and no IsNull attribute; on read, 1 and 0 are also accepted as booleans.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class CrmBoolean
        ''' <summary>
        ''' Only serialized when isNullFieldSpecified is True.
        ''' </summary>
        Private isNullField As Boolean

        ''' <summary>
        ''' XxxSpecified flag controlling the IsNull attribute.
        ''' </summary>
        Private isNullFieldSpecified As Boolean

        ''' <summary>
        ''' Optional name attribute, left out when Nothing.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Defaults to False, and it is always emitted as text.
        ''' </summary>
        Private valueField As Boolean

        ''' <summary>
        ''' Must be paired with IsNullSpecified = True to reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property IsNull() As Boolean
            Get
                Return Me.isNullField
            End Get
            Set(ByVal value As Boolean)
                Me.isNullField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML by XmlIgnore; XmlSerializer uses it only to decide on IsNull.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isNullFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute when assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as the text true or false in lowercase.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Boolean
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Boolean)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a unit-of-measure schedule record; its organizationid is a Lookup, whereas uom uses a
    ''' UniqueIdentifier for the same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class uomschedule
        Inherits BusinessEntity
        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        Private descriptionField As String

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        Private nameField As String

        ''' <summary>
        ''' Lookup-typed here; uom.organizationid is a UniqueIdentifier, so values cannot be copied
        ''' across directly.
        ''' </summary>
        Private organizationidField As Lookup

        ''' <summary>
        ''' Key-typed; uom refers to this name through a Lookup.
        ''' </summary>
        Private uomscheduleidField As Key

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Lookup object itself.
        ''' </summary>
        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set(ByVal value As Lookup)
                Me.organizationidField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing omits the element.
        ''' </summary>
        Public Property uomscheduleid() As Key
            Get
                Return Me.uomscheduleidField
            End Get
            Set(ByVal value As Key)
                Me.uomscheduleidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a unit-of-measure record linked to a schedule and a base unit through Lookups, with a
    ''' CrmDecimal quantity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class uom
        Inherits BusinessEntity
        ''' <summary>
        ''' Lookup to another unit; nothing here prevents it from referring to this same record.
        ''' </summary>
        Private baseuomField As Lookup

        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        ''' <summary>
        ''' CrmBoolean flag stored independently of baseuom; no consistency between them is
        ''' enforced.
        ''' </summary>
        Private isschedulebaseuomField As CrmBoolean

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        Private nameField As String

        ''' <summary>
        ''' UniqueIdentifier, not Lookup, for the organization reference in this class.
        ''' </summary>
        Private organizationidField As UniqueIdentifier

        ''' <summary>
        ''' CrmDecimal carries the number as text with an optional formattedvalue attribute.
        ''' </summary>
        Private quantityField As CrmDecimal

        ''' <summary>
        ''' Key-typed, unlike the Lookup references in this class.
        ''' </summary>
        Private uomidField As Key

        ''' <summary>
        ''' Lookup to a schedule; the schedule class exposes the same name as a Key.
        ''' </summary>
        Private uomscheduleidField As Lookup

        ''' <summary>
        ''' Stored reference object; callers may mutate it in place.
        ''' </summary>
        Public Property baseuom() As Lookup
            Get
                Return Me.baseuomField
            End Get
            Set(ByVal value As Lookup)
                Me.baseuomField = value
            End Set
        End Property

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        ''' <summary>
        ''' Set IsNullSpecified on the wrapper when marking it null.
        ''' </summary>
        Public Property isschedulebaseuom() As CrmBoolean
            Get
                Return Me.isschedulebaseuomField
            End Get
            Set(ByVal value As CrmBoolean)
                Me.isschedulebaseuomField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Assign a UniqueIdentifier, not a Lookup, here.
        ''' </summary>
        Public Property organizationid() As UniqueIdentifier
            Get
                Return Me.organizationidField
            End Get
            Set(ByVal value As UniqueIdentifier)
                Me.organizationidField = value
            End Set
        End Property

        ''' <summary>
        ''' No range or sign is checked; a zero or negative quantity is stored as given.
        ''' </summary>
        Public Property quantity() As CrmDecimal
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As CrmDecimal)
                Me.quantityField = value
            End Set
        End Property

        Public Property uomid() As Key
            Get
                Return Me.uomidField
            End Get
            Set(ByVal value As Key)
                Me.uomidField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing omits the schedule link from the XML.
        ''' </summary>
        Public Property uomscheduleid() As Lookup
            Get
                Return Me.uomscheduleidField
            End Get
            Set(ByVal value As Lookup)
                Me.uomscheduleidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Decimal wrapper. For example Value = 2.5 writes the text 2.5 using invariant formatting,
    ''' with a decimal point regardless of culture.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class CrmDecimal
        ''' <summary>
        ''' Only written when isNullFieldSpecified is True.
        ''' </summary>
        Private isNullField As Boolean

        ''' <summary>
        ''' XxxSpecified companion for IsNull.
        ''' </summary>
        Private isNullFieldSpecified As Boolean

        ''' <summary>
        ''' Display text attribute, independent of Value and not checked against it.
        ''' </summary>
        Private formattedvalueField As String

        ''' <summary>
        ''' Value type, so it is always serialized, even when IsNull is True.
        ''' </summary>
        Private valueField As Decimal

        ''' <summary>
        ''' Requires IsNullSpecified = True to appear.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property IsNull() As Boolean
            Get
                Return Me.isNullField
            End Get
            Set(ByVal value As Boolean)
                Me.isNullField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isNullFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Left out when Nothing; a formatted string is never parsed back into Value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set(ByVal value As String)
                Me.formattedvalueField = value
            End Set
        End Property

        ''' <summary>
        ''' Element text; reading text that is not a valid decimal makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As Decimal
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As Decimal)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a territory record with a Lookup manager and a Lookup organization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class territory
        Inherits BusinessEntity
        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        Private descriptionField As String

        ''' <summary>
        ''' Lookup, so setting it to Nothing omits it rather than sending a null marker.
        ''' </summary>
        Private manageridField As Lookup

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        Private nameField As String

        ''' <summary>
        ''' Lookup here, unlike the UniqueIdentifier organizationid in team and uom.
        ''' </summary>
        Private organizationidField As Lookup

        ''' <summary>
        ''' Key-typed; leaving it Nothing omits it.
        ''' </summary>
        Private territoryidField As Key

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Lookup reference itself, so edits to it apply to this territory.
        ''' </summary>
        Public Property managerid() As Lookup
            Get
                Return Me.manageridField
            End Get
            Set(ByVal value As Lookup)
                Me.manageridField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        Public Property organizationid() As Lookup
            Get
                Return Me.organizationidField
            End Get
            Set(ByVal value As Lookup)
                Me.organizationidField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing removes the element from the output.
        ''' </summary>
        Public Property territoryid() As Key
            Get
                Return Me.territoryidField
            End Get
            Set(ByVal value As Key)
                Me.territoryidField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a template record: text fields for body, subject and presentation XML, an Owner, a
    ''' personal flag and an EntityNameReference type code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class template
        Inherits BusinessEntity
        ''' <summary>
        ''' Plain string; any markup inside is escaped as text by XmlSerializer, not embedded as
        ''' XML.
        ''' </summary>
        Private bodyField As String

        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        Private descriptionField As String

        ''' <summary>
        ''' CrmBoolean wrapper with optional IsNull and name attributes.
        ''' </summary>
        Private ispersonalField As CrmBoolean

        Private mimetypeField As String

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        ''' <summary>
        ''' The only Owner-typed field in this file.
        ''' </summary>
        Private owneridField As Owner

        ''' <summary>
        ''' Lookup, stored independently of ownerid; nothing here keeps them in step.
        ''' </summary>
        Private owningbusinessunitField As Lookup

        ''' <summary>
        ''' XML held as a string, so it is escaped on output, e.g. &lt; becomes &amp;lt;, and is
        ''' never parsed here.
        ''' </summary>
        Private presentationxmlField As String

        Private subjectField As String

        ''' <summary>
        ''' Same handling as presentationxml: stored and escaped as plain text.
        ''' </summary>
        Private subjectpresentationxmlField As String

        ''' <summary>
        ''' Key-typed; leaving it Nothing omits it.
        ''' </summary>
        Private templateidField As Key

        ''' <summary>
        ''' EntityNameReference carries the name as element text only.
        ''' </summary>
        Private templatetypecodeField As EntityNameReference

        Private titleField As String

        ''' <summary>
        ''' Any string is accepted; Nothing omits the element.
        ''' </summary>
        Public Property body() As String
            Get
                Return Me.bodyField
            End Get
            Set(ByVal value As String)
                Me.bodyField = value
            End Set
        End Property

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        Public Property ispersonal() As CrmBoolean
            Get
                Return Me.ispersonalField
            End Get
            Set(ByVal value As CrmBoolean)
                Me.ispersonalField = value
            End Set
        End Property

        Public Property mimetype() As String
            Get
                Return Me.mimetypeField
            End Get
            Set(ByVal value As String)
                Me.mimetypeField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored Owner object returned as is; changes to it affect this template.
        ''' </summary>
        Public Property ownerid() As Owner
            Get
                Return Me.owneridField
            End Get
            Set(ByVal value As Owner)
                Me.owneridField = value
            End Set
        End Property

        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set(ByVal value As Lookup)
                Me.owningbusinessunitField = value
            End Set
        End Property

        ''' <summary>
        ''' No check that the string is well-formed XML.
        ''' </summary>
        Public Property presentationxml() As String
            Get
                Return Me.presentationxmlField
            End Get
            Set(ByVal value As String)
                Me.presentationxmlField = value
            End Set
        End Property

        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set(ByVal value As String)
                Me.subjectField = value
            End Set
        End Property

        ''' <summary>
        ''' Unparsed string, escaped on serialization.
        ''' </summary>
        Public Property subjectpresentationxml() As String
            Get
                Return Me.subjectpresentationxmlField
            End Get
            Set(ByVal value As String)
                Me.subjectpresentationxmlField = value
            End Set
        End Property

        Public Property templateid() As Key
            Get
                Return Me.templateidField
            End Get
            Set(ByVal value As Key)
                Me.templateidField = value
            End Set
        End Property

        ''' <summary>
        ''' Replacing the wrapper changes the type code; nothing checks the name is valid.
        ''' </summary>
        Public Property templatetypecode() As EntityNameReference
            Get
                Return Me.templatetypecodeField
            End Get
            Set(ByVal value As EntityNameReference)
                Me.templatetypecodeField = value
            End Set
        End Property

        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a single string written as element text, with no attributes and no IsNull marker.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class EntityNameReference
        ''' <summary>
        ''' If Nothing, the containing element is written with no text.
        ''' </summary>
        Private valueField As String

        ''' <summary>
        ''' XmlText places the string directly as element content.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a team record; its organizationid is a UniqueIdentifier while businessunitid is a
    ''' Lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class team
        Inherits BusinessEntity
        ''' <summary>
        ''' Lookup reference, omitted when Nothing.
        ''' </summary>
        Private businessunitidField As Lookup

        Private createdbyField As Lookup

        Private createdonField As CrmDateTime

        Private descriptionField As String

        ''' <summary>
        ''' Plain string with no format check on the address.
        ''' </summary>
        Private emailaddressField As String

        Private modifiedbyField As Lookup

        Private modifiedonField As CrmDateTime

        Private nameField As String

        ''' <summary>
        ''' UniqueIdentifier, so a null must be sent through IsNull plus IsNullSpecified on the
        ''' wrapper.
        ''' </summary>
        Private organizationidField As UniqueIdentifier

        ''' <summary>
        ''' Key-typed; leaving it Nothing omits it.
        ''' </summary>
        Private teamidField As Key

        Public Property businessunitid() As Lookup
            Get
                Return Me.businessunitidField
            End Get
            Set(ByVal value As Lookup)
                Me.businessunitidField = value
            End Set
        End Property

        Public Property createdby() As Lookup
            Get
                Return Me.createdbyField
            End Get
            Set(ByVal value As Lookup)
                Me.createdbyField = value
            End Set
        End Property

        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.createdonField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as given; an empty string writes an empty element.
        ''' </summary>
        Public Property emailaddress() As String
            Get
                Return Me.emailaddressField
            End Get
            Set(ByVal value As String)
                Me.emailaddressField = value
            End Set
        End Property

        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set(ByVal value As Lookup)
                Me.modifiedbyField = value
            End Set
        End Property

        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set(ByVal value As CrmDateTime)
                Me.modifiedonField = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Assign a UniqueIdentifier here, not a Lookup as territory.organizationid expects.
        ''' </summary>
        Public Property organizationid() As UniqueIdentifier
            Get
                Return Me.organizationidField
            End Get
            Set(ByVal value As UniqueIdentifier)
                Me.organizationidField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing drops the element from the serialized team.
        ''' </summary>
        Public Property teamid() As Key
            Get
                Return Me.teamidField
            End Get
            Set(ByVal value As Key)
                Me.teamidField = value
            End Set
        End Property
    End Class
End Namespace

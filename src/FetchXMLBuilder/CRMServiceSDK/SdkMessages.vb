' Declares the request payloads for a set of web-service operations, one class per operation, each
' deriving from Request and mapped to the XML namespace given in its XmlType attribute. Each class
' holds only private backing fields behind public get/set properties, with no checks, so an object
' carries exactly the values its caller assigned. XmlSerializer turns each object into XML: it
' writes most properties as child elements, and those marked XmlAttribute as attributes on the
' request element. No call order is required; any property left unset keeps the default for its
' .NET type when serialized.
#Region "Imports"
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
#End Region

Namespace FetchXMLBuilder.CRMServiceSDK
    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetStateContactRequest : Inherits Request
        ''' <summary>
        ''' Guid is a value type, so this field can never be Nothing, and the serializer writes it
        ''' even when no caller assigned an id.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' XmlSerializer writes an enum by its member name, so a value cast from an integer that
        ''' matches no ContactState member makes serialization fail.
        ''' </summary>
        Private contactStateField As ContactState
        ''' <summary>
        ''' The status is a plain Integer rather than an enum, so the setter accepts any number,
        ''' including one unrelated to the chosen ContactState, and it is written as a number.
        ''' </summary>
        Private contactStatusField As Integer

        ''' <summary>
        ''' A pass-through accessor: the getter returns the field and the setter overwrites it, with
        ''' no validation, events or side effects.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The property has the same name as its enum type; inside this class, ContactState in a
        ''' type position still resolves to the enum, so the declaration compiles.
        ''' </summary>
        Public Property ContactState() As ContactState
            Get
                Return Me.contactStateField
            End Get
            Set(ByVal value As ContactState)
                Me.contactStateField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here ties the status to the state; a caller that changes ContactState must also
        ''' set a matching ContactStatus itself.
        ''' </summary>
        Public Property ContactStatus() As Integer
            Get
                Return Me.contactStatusField
            End Get
            Set(ByVal value As Integer)
                Me.contactStatusField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetStateCampaignResponseRequest

        Inherits Request

        ''' <summary>
        ''' The id of the record whose state changes; every SetState class here stores it in a field
        ''' of the same shape, so the id handling is the same across them.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Typed as the CampaignResponseState enum, so only that enum's members serialize; for
        ''' example, a value cast from an undefined integer raises an error at write time rather
        ''' than at assignment.
        ''' </summary>
        Private campaignResponseStateField As CampaignResponseState
        ''' <summary>
        ''' Stored unchecked, like the other status integers in this file; the enum field beside it
        ''' narrows nothing about this value.
        ''' </summary>
        Private campaignResponseStatusField As Integer

        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        ''' <summary>
        ''' Setting this property only replaces the stored enum value; no other field is updated in
        ''' response.
        ''' </summary>
        Public Property CampaignResponseState() As CampaignResponseState
            Get
                Return Me.campaignResponseStateField
            End Get
            Set(ByVal value As CampaignResponseState)
                Me.campaignResponseStateField = value
            End Set
        End Property


        ''' <summary>
        ''' The getter returns the last value set, or 0, the Integer default, if the setter was
        ''' never called.
        ''' </summary>
        Public Property CampaignResponseStatus() As Integer
            Get
                Return Me.campaignResponseStatusField
            End Get
            Set(ByVal value As Integer)
                Me.campaignResponseStatusField = value
            End Set
        End Property
    End Class


    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetStateCampaignActivityRequest : Inherits Request
        ''' <summary>
        ''' Same role as EntityId in the other SetState requests; its default is still written,
        ''' because a Guid cannot be omitted the way a Nothing reference can.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Only values that are named members of CampaignActivityState serialize.
        ''' </summary>
        Private campaignActivityStateField As CampaignActivityState
        ''' <summary>
        ''' A free integer paired with the state above; any check that the pair matches is left to
        ''' the caller or the receiver.
        ''' </summary>
        Private campaignActivityStatusField As Integer


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        ''' <summary>
        ''' The class differs from its siblings only in its type name and this enum's type, and the
        ''' type name is what XmlType uses for the XML type, since no TypeName is given.
        ''' </summary>
        Public Property CampaignActivityState() As CampaignActivityState
            Get
                Return Me.campaignActivityStateField
            End Get
            Set(ByVal value As CampaignActivityState)
                Me.campaignActivityStateField = value
            End Set
        End Property


        ''' <summary>
        ''' Stored and returned unchanged; negative and out-of-range integers are kept as given.
        ''' </summary>
        Public Property CampaignActivityStatus() As Integer
            Get
                Return Me.campaignActivityStatusField
            End Get
            Set(ByVal value As Integer)
                Me.campaignActivityStatusField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetStateBusinessUnitRequest : Inherits Request
        ''' <summary>
        ''' Identifies the business unit record; kept as a Guid value, so copying the request copies
        ''' the id itself rather than a reference to it.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Enum-typed state; XmlSerializer writes its member name, not its numeric value.
        ''' </summary>
        Private businessUnitStateField As BusinessUnitState
        ''' <summary>
        ''' Plain Integer status; 0 is sent when the caller never assigns it.
        ''' </summary>
        Private businessUnitStatusField As Integer


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        ''' <summary>
        ''' The property shares its name with its enum type, the same pattern used by every SetState
        ''' class in this file.
        ''' </summary>
        Public Property BusinessUnitState() As BusinessUnitState
            Get
                Return Me.businessUnitStateField
            End Get
            Set(ByVal value As BusinessUnitState)
                Me.businessUnitStateField = value
            End Set
        End Property


        ''' <summary>
        ''' No relationship to BusinessUnitState is enforced here.
        ''' </summary>
        Public Property BusinessUnitStatus() As Integer
            Get
                Return Me.businessUnitStatusField
            End Get
            Set(ByVal value As Integer)
                Me.businessUnitStatusField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetStateAppointmentRequest : Inherits Request
        ''' <summary>
        ''' The appointment to update; written even if unset, since Guid is a value type.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Must hold a defined AppointmentState member for serialization to succeed.
        ''' </summary>
        Private appointmentStateField As AppointmentState
        ''' <summary>
        ''' An integer that accompanies the state; the class does not check or limit it.
        ''' </summary>
        Private appointmentStatusField As Integer


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        ''' <summary>
        ''' A plain accessor; changing the state leaves AppointmentStatus as it was.
        ''' </summary>
        Public Property AppointmentState() As AppointmentState
            Get
                Return Me.appointmentStateField
            End Get
            Set(ByVal value As AppointmentState)
                Me.appointmentStateField = value
            End Set
        End Property


        ''' <summary>
        ''' Returns the stored number as set, or 0 if never set.
        ''' </summary>
        Public Property AppointmentStatus() As Integer
            Get
                Return Me.appointmentStatusField
            End Get
            Set(ByVal value As Integer)
                Me.appointmentStatusField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetStateAccountRequest : Inherits Request
        ''' <summary>
        ''' Same shape as every other SetState request in this file: an id, an enum state and an
        ''' integer status.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Typed as AccountState, so an undefined numeric value fails only when the object is
        ''' serialized.
        ''' </summary>
        Private accountStateField As AccountState
        ''' <summary>
        ''' The status is independent of the state field and is sent as its raw integer.
        ''' </summary>
        Private accountStatusField As Integer


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        ''' <summary>
        ''' The getter and setter do nothing beyond reading and writing the field, so setting the
        ''' state twice keeps only the last value.
        ''' </summary>
        Public Property AccountState() As AccountState
            Get
                Return Me.accountStateField
            End Get
            Set(ByVal value As AccountState)
                Me.accountStateField = value
            End Set
        End Property


        ''' <summary>
        ''' Any Integer is accepted; a caller must pick a status valid for the chosen AccountState.
        ''' </summary>
        Public Property AccountStatus() As Integer
            Get
                Return Me.accountStatusField
            End Get
            Set(ByVal value As Integer)
                Me.accountStatusField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetRelatedRequest : Inherits Request
        ''' <summary>
        ''' The whole operation is described by this one object; its shape comes from TargetRelated,
        ''' which is declared outside this file.
        ''' </summary>
        Private targetField As TargetRelated


        ''' <summary>
        ''' Holds the reference it is given, so later changes the caller makes to that same
        ''' TargetRelated object show up in this request too.
        ''' </summary>
        Public Property Target() As TargetRelated
            Get
                Return Me.targetField
            End Get
            Set(ByVal value As TargetRelated)
                Me.targetField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetParentTeamRequest : Inherits Request
        ''' <summary>
        ''' Both ids are Guids, so neither can be Nothing; the team and the business id are
        ''' serialized whether or not they were assigned.
        ''' </summary>
        Private teamIdField As System.Guid
        ''' <summary>
        ''' A separate field from teamIdField; the class does nothing to keep the two ids distinct.
        ''' </summary>
        Private businessIdField As System.Guid


        ''' <summary>
        ''' A plain accessor for the team id.
        ''' </summary>
        Public Property TeamId() As System.Guid
            Get
                Return Me.teamIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.teamIdField = value
            End Set
        End Property


        ''' <summary>
        ''' A plain accessor; it performs no lookup or check that the business exists.
        ''' </summary>
        Public Property BusinessId() As System.Guid
            Get
                Return Me.businessIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.businessIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetParentSystemUserRequest : Inherits Request
        ''' <summary>
        ''' The user whose parent is being set.
        ''' </summary>
        Private userIdField As System.Guid
        ''' <summary>
        ''' The new parent's id; the setter does not stop it from being equal to userIdField.
        ''' </summary>
        Private parentIdField As System.Guid
        ''' <summary>
        ''' Boolean defaults to False, so this flag is sent as false unless a caller sets it.
        ''' </summary>
        Private keepChildUsersField As Boolean


        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property


        Public Property ParentId() As System.Guid
            Get
                Return Me.parentIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.parentIdField = value
            End Set
        End Property


        ''' <summary>
        ''' A plain Boolean flag; its effect depends on whatever receives the request, not on any
        ''' logic here.
        ''' </summary>
        Public Property KeepChildUsers() As Boolean
            Get
                Return Me.keepChildUsersField
            End Get
            Set(ByVal value As Boolean)
                Me.keepChildUsersField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetParentBusinessUnitRequest : Inherits Request
        ''' <summary>
        ''' The business unit being moved; it is stored as given, with no check.
        ''' </summary>
        Private businessUnitIdField As System.Guid
        ''' <summary>
        ''' The new parent id; like the other ids here it is always serialized.
        ''' </summary>
        Private parentIdField As System.Guid


        Public Property BusinessUnitId() As System.Guid
            Get
                Return Me.businessUnitIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.businessUnitIdField = value
            End Set
        End Property


        ''' <summary>
        ''' Assigning this only updates the field; BusinessUnitId is left unchanged.
        ''' </summary>
        Public Property ParentId() As System.Guid
            Get
                Return Me.parentIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.parentIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetBusinessSystemUserRequest : Inherits Request
        ''' <summary>
        ''' Identifies the user being moved to another business.
        ''' </summary>
        Private userIdField As System.Guid
        ''' <summary>
        ''' The target business id; it can be set independently of UserId, in any order.
        ''' </summary>
        Private businessIdField As System.Guid
        ''' <summary>
        ''' SecurityPrincipal is another type from this set; the property stores whatever reference
        ''' or value is assigned, without copying it.
        ''' </summary>
        Private reassignPrincipalField As SecurityPrincipal


        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property


        Public Property BusinessId() As System.Guid
            Get
                Return Me.businessIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.businessIdField = value
            End Set
        End Property


        ''' <summary>
        ''' Returns exactly the object last assigned, so mutating it afterwards changes what this
        ''' request will send.
        ''' </summary>
        Public Property ReassignPrincipal() As SecurityPrincipal
            Get
                Return Me.reassignPrincipalField
            End Get
            Set(ByVal value As SecurityPrincipal)
                Me.reassignPrincipalField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SetBusinessEquipmentRequest : Inherits Request
        ''' <summary>
        ''' The equipment record being reassigned.
        ''' </summary>
        Private equipmentIdField As System.Guid
        ''' <summary>
        ''' The destination business unit; both ids here are Guid values with no link enforced
        ''' between them.
        ''' </summary>
        Private businessUnitIdField As System.Guid


        Public Property EquipmentId() As System.Guid
            Get
                Return Me.equipmentIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.equipmentIdField = value
            End Set
        End Property


        ''' <summary>
        ''' A plain accessor; no validation occurs on set.
        ''' </summary>
        Public Property BusinessUnitId() As System.Guid
            Get
                Return Me.businessUnitIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.businessUnitIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SendTemplateRequest : Inherits Request
        ''' <summary>
        ''' The template to send; it is written even when unassigned, since it is a value type.
        ''' </summary>
        Private templateIdField As System.Guid
        ''' <summary>
        ''' Moniker is declared outside this file; this property stores whatever is assigned.
        ''' </summary>
        Private senderField As Moniker
        ''' <summary>
        ''' A free-form string; since String is a reference type, leaving it Nothing means
        ''' XmlSerializer omits the element.
        ''' </summary>
        Private recipientTypeField As String
        ''' <summary>
        ''' An array of recipient ids; the field holds the caller's array itself, so later edits to
        ''' that array's elements change what is sent.
        ''' </summary>
        Private recipientIdsField() As System.Guid
        ''' <summary>
        ''' The same free-form string handling as recipientTypeField: Nothing is omitted and any
        ''' text is accepted.
        ''' </summary>
        Private regardingTypeField As String
        ''' <summary>
        ''' A Guid value, so unlike the type string above it cannot be omitted.
        ''' </summary>
        Private regardingIdField As System.Guid


        Public Property TemplateId() As System.Guid
            Get
                Return Me.templateIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.templateIdField = value
            End Set
        End Property


        Public Property Sender() As Moniker
            Get
                Return Me.senderField
            End Get
            Set(ByVal value As Moniker)
                Me.senderField = value
            End Set
        End Property


        ''' <summary>
        ''' The class does not check that the text matches the ids supplied in RecipientIds.
        ''' </summary>
        Public Property RecipientType() As String
            Get
                Return Me.recipientTypeField
            End Get
            Set(ByVal value As String)
                Me.recipientTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' An empty array and Nothing are different states: Nothing produces no element, while an
        ''' empty array produces an empty container element.
        ''' </summary>
        Public Property RecipientIds() As System.Guid()
            Get
                Return Me.recipientIdsField
            End Get
            Set(ByVal value() As System.Guid)
                ' The parameter is declared in array form, value() As Guid, which is equivalent to
                ' value As Guid(); the array reference is assigned without copying.
                Me.recipientIdsField = value
            End Set
        End Property


        ''' <summary>
        ''' As with RecipientType, the string is passed through unchanged; an empty string still
        ''' produces an element, whereas Nothing does not.
        ''' </summary>
        Public Property RegardingType() As String
            Get
                Return Me.regardingTypeField
            End Get
            Set(ByVal value As String)
                Me.regardingTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Pairs with RegardingType, but nothing in this class requires both to be set together.
        ''' </summary>
        Public Property RegardingId() As System.Guid
            Get
                Return Me.regardingIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.regardingIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SendFaxRequest : Inherits Request
        ''' <summary>
        ''' Identifies the fax to send.
        ''' </summary>
        Private faxIdField As System.Guid
        ''' <summary>
        ''' Defaults to False, so the flag is sent as false when a caller does not set it.
        ''' </summary>
        Private issueSendField As Boolean


        Public Property FaxId() As System.Guid
            Get
                Return Me.faxIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.faxIdField = value
            End Set
        End Property

        ''' <summary>
        ''' A plain Boolean accessor with no side effects.
        ''' </summary>
        Public Property IssueSend() As Boolean
            Get
                Return Me.issueSendField
            End Get
            Set(ByVal value As Boolean)
                Me.issueSendField = value
            End Set
        End Property

    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SendEmailRequest : Inherits Request
        ''' <summary>
        ''' Identifies the email to send.
        ''' </summary>
        Private emailIdField As System.Guid
        ''' <summary>
        ''' Same default and handling as the IssueSend flag in SendFaxRequest.
        ''' </summary>
        Private issueSendField As Boolean
        ''' <summary>
        ''' A string token; Nothing leaves the element out, while any other text, empty included, is
        ''' written as given.
        ''' </summary>
        Private trackingTokenField As String


        Public Property EmailId() As System.Guid
            Get
                Return Me.emailIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.emailIdField = value
            End Set
        End Property


        Public Property IssueSend() As Boolean
            Get
                Return Me.issueSendField
            End Get
            Set(ByVal value As Boolean)
                Me.issueSendField = value
            End Set
        End Property

        ''' <summary>
        ''' No format is imposed on the token by this class.
        ''' </summary>
        Public Property TrackingToken() As String
            Get
                Return Me.trackingTokenField
            End Get
            Set(ByVal value As String)
                Me.trackingTokenField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SearchRequest : Inherits Request
        ''' <summary>
        ''' The only payload of this request; it is a type declared outside this file and is stored
        ''' by reference.
        ''' </summary>
        Private appointmentRequestField As AppointmentRequest


        ''' <summary>
        ''' Returns the same object that was assigned; no copy is made.
        ''' </summary>
        Public Property AppointmentRequest() As AppointmentRequest
            Get
                Return Me.appointmentRequestField
            End Get
            Set(ByVal value As AppointmentRequest)
                Me.appointmentRequestField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SearchByTitleKbArticleRequest : Inherits Request

        ''' <summary>
        ''' The text to search for; Nothing omits the element, and no trimming or length check is
        ''' done.
        ''' </summary>
        Private searchTextField As String
        ''' <summary>
        ''' An optional-looking Guid filter that is still always serialized, because Guid cannot be
        ''' Nothing.
        ''' </summary>
        Private subjectIdField As System.Guid
        ''' <summary>
        ''' Declared as the base type ColumnSetBase, so any derived column-set object can be
        ''' assigned here.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Backing store for ReturnDynamicEntities, which is serialized as an attribute rather than
        ''' an element.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        ''' <summary>
        ''' The three KB search requests in this file share this exact set of properties; on the
        ''' wire they differ only by their XML type name, taken from the class name.
        ''' </summary>
        Public Property SearchText() As String
            Get
                Return Me.searchTextField
            End Get
            Set(ByVal value As String)
                Me.searchTextField = value
            End Set
        End Property


        Public Property SubjectId() As System.Guid
            Get
                Return Me.subjectIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.subjectIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the assigned ColumnSetBase reference; changes made to that object later are
        ''' reflected in this request.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlAttribute puts this flag on the request's own element as an attribute, written in XML
        ''' boolean form as true or false, instead of as a child element.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SearchByKeywordsKbArticleRequest : Inherits Request

        ''' <summary>
        ''' Same role as searchTextField in SearchByTitleKbArticleRequest; only the class name, and
        ''' so the XML type name, differs.
        ''' </summary>
        Private searchTextField As String
        ''' <summary>
        ''' Always serialized, as with every Guid field in this file.
        ''' </summary>
        Private subjectIdField As System.Guid
        ''' <summary>
        ''' Accepts any object derived from ColumnSetBase.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Defaults to False, so the attribute is written as false unless set.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        ''' <summary>
        ''' A plain string accessor.
        ''' </summary>
        Public Property SearchText() As String
            Get
                Return Me.searchTextField
            End Get
            Set(ByVal value As String)
                Me.searchTextField = value
            End Set
        End Property


        Public Property SubjectId() As System.Guid
            Get
                Return Me.subjectIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.subjectIdField = value
            End Set
        End Property


        ''' <summary>
        ''' Stored by reference without copying.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property


        ''' <summary>
        ''' Serialized as an attribute, so it cannot carry nested content; a Boolean fits that form.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class SearchByBodyKbArticleRequest : Inherits Request

        ''' <summary>
        ''' Mirrors the other two KB search requests field for field.
        ''' </summary>
        Private searchTextField As String
        ''' <summary>
        ''' The subject filter; always present in the output.
        ''' </summary>
        Private subjectIdField As System.Guid
        ''' <summary>
        ''' A base-typed column set; Nothing leaves it out of the XML.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Backing field for the attribute-mapped flag below.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        ''' <summary>
        ''' No normalization is applied to the search text.
        ''' </summary>
        Public Property SearchText() As String
            Get
                Return Me.searchTextField
            End Get
            Set(ByVal value As String)
                Me.searchTextField = value
            End Set
        End Property


        Public Property SubjectId() As System.Guid
            Get
                Return Me.subjectIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.subjectIdField = value
            End Set
        End Property


        ''' <summary>
        ''' The same ColumnSetBase handling as the sibling search requests.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property


        ''' <summary>
        ''' Written as an attribute on the request element, like every ReturnDynamicEntities in this
        ''' file.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RouteRequest : Inherits Request
        ''' <summary>
        ''' The item being routed, held as a TargetQueued reference.
        ''' </summary>
        Private targetField As TargetQueued
        ''' <summary>
        ''' The queue the item comes from; a Guid value, so it is always serialized.
        ''' </summary>
        Private sourceQueueIdField As System.Guid
        ''' <summary>
        ''' The RouteType enum selects the kind of routing; an undefined numeric value fails at
        ''' serialization.
        ''' </summary>
        Private routeTypeField As RouteType
        ''' <summary>
        ''' Another Guid that is always written; whether it is used depends on RouteType, which this
        ''' class does not check.
        ''' </summary>
        Private endpointIdField As System.Guid


        ''' <summary>
        ''' Stores the target reference as given.
        ''' </summary>
        Public Property Target() As TargetQueued
            Get
                Return Me.targetField
            End Get
            Set(ByVal value As TargetQueued)
                Me.targetField = value
            End Set
        End Property


        Public Property SourceQueueId() As System.Guid
            Get
                Return Me.sourceQueueIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.sourceQueueIdField = value
            End Set
        End Property


        ''' <summary>
        ''' The property reuses the enum's name, as the SetState properties in this file do.
        ''' </summary>
        Public Property RouteType() As RouteType
            Get
                Return Me.routeTypeField
            End Get
            Set(ByVal value As RouteType)
                Me.routeTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' A plain accessor; setting it does not change RouteType.
        ''' </summary>
        Public Property EndpointId() As System.Guid
            Get
                Return Me.endpointIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.endpointIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RollupRequest : Inherits Request

        ''' <summary>
        ''' The rollup target, held as the TargetRollup reference the caller assigns.
        ''' </summary>
        Private targetField As TargetRollup
        ''' <summary>
        ''' Must hold a defined RollupType member for serialization to succeed.
        ''' </summary>
        Private rollupTypeField As RollupType
        ''' <summary>
        ''' Backing field for the attribute-mapped flag.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        ''' <summary>
        ''' Returns the same target object that was assigned.
        ''' </summary>
        Public Property Target() As TargetRollup
            Get
                Return Me.targetField
            End Get
            Set(ByVal value As TargetRollup)
                Me.targetField = value
            End Set
        End Property


        Public Property RollupType() As RollupType
            Get
                Return Me.rollupTypeField
            End Get
            Set(ByVal value As RollupType)
                Me.rollupTypeField = value
            End Set
        End Property


        ''' <summary>
        ''' Emitted as an attribute, so it appears on the request element alongside any others.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RevokeAccessRequest : Inherits Request
        ''' <summary>
        ''' The record whose access is being removed.
        ''' </summary>
        Private targetField As TargetOwned
        ''' <summary>
        ''' The principal losing access; it is stored by reference or value as SecurityPrincipal
        ''' defines, without copying here.
        ''' </summary>
        Private revokeeField As SecurityPrincipal


        ''' <summary>
        ''' A plain accessor for the target.
        ''' </summary>
        Public Property Target() As TargetOwned
            Get
                Return Me.targetField
            End Get
            Set(ByVal value As TargetOwned)
                Me.targetField = value
            End Set
        End Property


        ''' <summary>
        ''' Nothing checks that a revokee was assigned before the request is used.
        ''' </summary>
        Public Property Revokee() As SecurityPrincipal
            Get
                Return Me.revokeeField
            End Get
            Set(ByVal value As SecurityPrincipal)
                Me.revokeeField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class ReviseQuoteRequest : Inherits Request
        ''' <summary>
        ''' The quote to revise; always serialized.
        ''' </summary>
        Private quoteIdField As System.Guid
        ''' <summary>
        ''' Which columns to return; any ColumnSetBase subtype is accepted.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Defaults to False, so the attribute reads false unless set.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        Public Property QuoteId() As System.Guid
            Get
                Return Me.quoteIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.quoteIdField = value
            End Set
        End Property


        ''' <summary>
        ''' Holds the caller's column-set object itself.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property


        ''' <summary>
        ''' Serialized as an XML attribute rather than an element.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveUserSettingsSystemUserRequest : Inherits Request
        ''' <summary>
        ''' The user whose settings are retrieved.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' The columns to fetch, declared as the base type so any derived column set fits.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Backing field for the attribute-mapped flag.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property


        ''' <summary>
        ''' Written as an attribute on the request element.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveUserPrivilegesRequest : Inherits Request
        ''' <summary>
        ''' The single input of this request; a Guid, so it is written even if never assigned.
        ''' </summary>
        Private userIdField As System.Guid


        ''' <summary>
        ''' A plain accessor; no lookup is made.
        ''' </summary>
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.userIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveTeamsSystemUserRequest : Inherits Request

        ''' <summary>
        ''' The user whose teams are retrieved.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Columns to return for each team; Nothing omits the element.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Backing field for the attribute-mapped flag.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property

        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property

        ''' <summary>
        ''' Emitted as an attribute, not as a child element.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveSubsidiaryUsersBusinessUnitRequest : Inherits Request
        ''' <summary>
        ''' The business unit whose subsidiary users are requested.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Any ColumnSetBase subtype can be assigned.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Defaults to False.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property


        ''' <summary>
        ''' Attribute-mapped, the same as in the other Retrieve requests.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveSubsidiaryTeamsBusinessUnitRequest : Inherits Request
        ''' <summary>
        ''' The business unit whose subsidiary teams are requested.
        ''' </summary>
        Private entityIdField As System.Guid
        ''' <summary>
        ''' Stored by reference, not copied.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Backing field for the attribute-mapped flag.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property


        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property


        ''' <summary>
        ''' Serialized as an attribute.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveSubGroupsResourceGroupRequest : Inherits Request
        ''' <summary>
        ''' The resource group to expand.
        ''' </summary>
        Private resourceGroupIdField As System.Guid
        ''' <summary>
        ''' Declared as QueryBase, so any derived query object can be assigned; it is stored by
        ''' reference.
        ''' </summary>
        Private queryField As QueryBase
        ''' <summary>
        ''' Backing field for the attribute-mapped flag.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        Public Property ResourceGroupId() As System.Guid
            Get
                Return Me.resourceGroupIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.resourceGroupIdField = value
            End Set
        End Property


        ''' <summary>
        ''' This is the only request in this file that takes a QueryBase; the others that narrow
        ''' results take a ColumnSetBase.
        ''' </summary>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set(ByVal value As QueryBase)
                Me.queryField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute on the request element.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveSharedPrincipalsAndAccessRequest : Inherits Request
        ''' <summary>
        ''' The only payload of this request; a TargetOwned reference, the same type
        ''' RevokeAccessRequest uses.
        ''' </summary>
        Private targetField As TargetOwned


        ''' <summary>
        ''' Returns the same object that was assigned.
        ''' </summary>
        Public Property Target() As TargetOwned
            Get
                Return Me.targetField
            End Get
            Set(ByVal value As TargetOwned)
                Me.targetField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveRolePrivilegesRoleRequest : Inherits Request
        ''' <summary>
        ''' The role whose privileges are read.
        ''' </summary>
        Private roleIdField As System.Guid


        ''' <summary>
        ''' A plain accessor; no check is made on the id.
        ''' </summary>
        Public Property RoleId() As System.Guid
            Get
                Return Me.roleIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.roleIdField = value
            End Set
        End Property
    End Class

    <Serializable(), _
     XmlType(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     DebuggerStepThrough(), _
     DesignerCategory("code")> _
    Partial Public Class RetrieveRequest : Inherits Request
        ''' <summary>
        ''' Which record to fetch, held as a TargetRetrieve reference.
        ''' </summary>
        Private targetField As TargetRetrieve
        ''' <summary>
        ''' The columns to return; any ColumnSetBase subtype is accepted, and Nothing leaves the
        ''' element out.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        ''' <summary>
        ''' Defaults to False, so the attribute reads false unless a caller sets it.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean


        ''' <summary>
        ''' Holds the caller's target object without copying it.
        ''' </summary>
        Public Property Target() As TargetRetrieve
            Get
                Return Me.targetField
            End Get
            Set(ByVal value As TargetRetrieve)
                Me.targetField = value
            End Set
        End Property

        ''' <summary>
        ''' A plain accessor for the column set.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set(ByVal value As ColumnSetBase)
                Me.columnSetField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute of the request element.
        ''' </summary>
        <XmlAttribute()> _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set(ByVal value As Boolean)
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class

End Namespace

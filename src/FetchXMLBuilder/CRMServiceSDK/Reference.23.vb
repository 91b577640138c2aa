' Defines XML-serializable message classes that each derive from Request and carry the parameters
' of one named service request. It also defines event-argument classes that deliver the outcome of
' asynchronous web-service calls. A caller fills a request's properties and passes the object on
' as a Request, and XmlSerializer writes each non-attribute property as a child element qualified
' by the service schema namespace. For the reply, code in the same assembly wraps a raw results
' array in one of the CompletedEventArgs classes, and the caller reads Result. Result rethrows any
' failure or cancellation before casting the first element. No request setter validates, copies or
' shares data; each one assigns its own private field.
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
    ''' Every request class below carries the same attributes. Serializable allows runtime
    ''' serialization of the private fields, DebuggerStepThrough makes the debugger step over the
    ''' trivial accessors, and DesignerCategory("code") keeps the designer from opening the class as
    ''' a design surface. XmlType qualifies the serialized type with the service schema namespace
    ''' instead of the default empty one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DeliverIncomingEmailRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing fields hold exactly what the setters were given, with no trimming or validation.
        ''' A Nothing string stays Nothing, and XmlSerializer then omits that element from the
        ''' request instead of sending an empty one.
        ''' </summary>
        Private messageIdField As String
        
        Private subjectField As String
        
        Private fromField As String
        
        ''' <summary>
        ''' Each recipient list is a single string rather than an array, so combining several
        ''' addresses into one value is up to the caller; this class applies no separator
        ''' convention.
        ''' </summary>
        Private toField As String
        
        Private ccField As String
        
        Private bccField As String
        
        Private submittedByField As String
        
        ''' <summary>
        ''' Importance is free text rather than an enumeration, so any string passes through to the
        ''' serialized request unchecked.
        ''' </summary>
        Private importanceField As String
        
        ''' <summary>
        ''' The body is one string with no size limit applied here, so a large body is serialized in
        ''' full inside the request.
        ''' </summary>
        Private bodyField As String
        
        ''' <summary>
        ''' This is the only member that is not a string. It holds the caller's collection by
        ''' reference, so changes made to that collection before serialization appear in the
        ''' request.
        ''' </summary>
        Private attachmentsField As BusinessEntityCollection
        
        ''' <summary>
        ''' XmlSerializer writes these properties as child elements in the order reflection reports
        ''' the members, normally declaration order. Reordering them in the class can change the
        ''' document that is produced.
        ''' </summary>
        Public Property MessageId() As String
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        Public Property From() As String
            Get
                Return Me.fromField
            End Get
            Set
                Me.fromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the VB keyword To. The property name, and therefore the element name
        ''' written by XmlSerializer, is still To.
        ''' </summary>
        Public Property [To]() As String
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
        
        Public Property Cc() As String
            Get
                Return Me.ccField
            End Get
            Set
                Me.ccField = value
            End Set
        End Property
        
        Public Property Bcc() As String
            Get
                Return Me.bccField
            End Get
            Set
                Me.bccField = value
            End Set
        End Property
        
        Public Property SubmittedBy() As String
            Get
                Return Me.submittedByField
            End Get
            Set
                Me.submittedByField = value
            End Set
        End Property
        
        Public Property Importance() As String
            Get
                Return Me.importanceField
            End Get
            Set
                Me.importanceField = value
            End Set
        End Property
        
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                Me.bodyField = value
            End Set
        End Property
        
        Public Property Attachments() As BusinessEntityCollection
            Get
                Return Me.attachmentsField
            End Get
            Set
                Me.attachmentsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a single TargetDelete in Target. A target left as Nothing is omitted from the XML
    ''' rather than rejected, because the setter accepts any value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DeleteRequest
        Inherits Request
        
        Private targetField As TargetDelete
        
        Public Property Target() As TargetDelete
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a plain name string with a BusinessEntity. The two fields are independent, so setting
    ''' one never touches the other, and either left as Nothing drops out of the serialized request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CreateUoMScheduleRequest
        Inherits Request
        
        Private baseUoMNameField As String
        
        ''' <summary>
        ''' Typed as BusinessEntity, so any object of a derived type can be stored; the setter keeps
        ''' the caller's instance itself.
        ''' </summary>
        Private uoMScheduleField As BusinessEntity
        
        Public Property BaseUoMName() As String
            Get
                Return Me.baseUoMNameField
            End Get
            Set
                Me.baseUoMNameField = value
            End Set
        End Property
        
        Public Property UoMSchedule() As BusinessEntity
            Get
                Return Me.uoMScheduleField
            End Get
            Set
                Me.uoMScheduleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same single-target shape as DeleteRequest and differs only in the Target type, so
    ''' the kind of request is distinguished by which subclass is instantiated and by its XML type
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CreateRequest
        Inherits Request
        
        Private targetField As TargetCreate
        
        Public Property Target() As TargetCreate
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mixes reference members with value-type ones. ListId, TemplateId and Propagate are
    ''' structures with no Nothing state, so they are always written with their defaults when never
    ''' set, while FriendlyName and Activity drop out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CreateActivitiesListRequest
        Inherits Request
        
        ''' <summary>
        ''' A Guid that was never assigned is still serialized with the structure's default value,
        ''' because value-type members here have no omitted state.
        ''' </summary>
        Private listIdField As System.Guid
        
        Private friendlyNameField As String
        
        Private activityField As BusinessEntity
        
        Private templateIdField As System.Guid
        
        ''' <summary>
        ''' Defaults to False, so a request built without setting Propagate sends False explicitly;
        ''' the XML is identical for an unset flag and a deliberate False.
        ''' </summary>
        Private propagateField As Boolean
        
        Private ownershipOptionsField As PropagationOwnershipOptions
        
        Public Property ListId() As System.Guid
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        Public Property FriendlyName() As String
            Get
                Return Me.friendlyNameField
            End Get
            Set
                Me.friendlyNameField = value
            End Set
        End Property
        
        Public Property Activity() As BusinessEntity
            Get
                Return Me.activityField
            End Get
            Set
                Me.activityField = value
            End Set
        End Property
        
        Public Property TemplateId() As System.Guid
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
            End Set
        End Property
        
        Public Property Propagate() As Boolean
            Get
                Return Me.propagateField
            End Get
            Set
                Me.propagateField = value
            End Set
        End Property
        
        Public Property OwnershipOptions() As PropagationOwnershipOptions
            Get
                Return Me.ownershipOptionsField
            End Get
            Set
                Me.ownershipOptionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies one record by SalesOrderId and takes a column selection through ColumnSet.
    ''' ReturnDynamicEntities differs from the other members by being written as an XML attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertSalesOrderToInvoiceRequest
        Inherits Request
        
        Private salesOrderIdField As System.Guid
        
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
        Public Property SalesOrderId() As System.Guid
            Get
                Return Me.salesOrderIdField
            End Get
            Set
                Me.salesOrderIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ColumnSet element is omitted when this is Nothing, and the class supplies no default
        ''' selection of its own.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set
                Me.columnSetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute makes this flag an attribute on the request element instead of a child
        ''' element, written as true or false. As a Boolean with no Specified companion it is always
        ''' emitted, as false when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Uses the same three-part layout as ConvertSalesOrderToInvoiceRequest, with QuoteId as the
    ''' identifier. The two classes share nothing beyond Request, so a change to one is not
    ''' reflected in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertQuoteToSalesOrderRequest
        Inherits Request
        
        Private quoteIdField As System.Guid
        
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
        Public Property QuoteId() As System.Guid
            Get
                Return Me.quoteIdField
            End Get
            Set
                Me.quoteIdField = value
            End Set
        End Property
        
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set
                Me.columnSetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only a product Guid. Because it is a value type its element is always present, so
    ''' forgetting to set ProductId sends the default Guid instead of failing locally.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertProductToKitRequest
        Inherits Request
        
        Private productIdField As System.Guid
        
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mirrors ConvertProductToKitRequest with KitId as its only member. The element name comes
    ''' from the property name, so renaming KitId changes the XML that is produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertKitToProductRequest
        Inherits Request
        
        Private kitIdField As System.Guid
        
        Public Property KitId() As System.Guid
            Get
                Return Me.kitIdField
            End Get
            Set
                Me.kitIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one TargetCompound. CompoundCreateRequest below has an identical member, so in the XML
    ''' the two differ only by their type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CompoundUpdateRequest
        Inherits Request
        
        Private targetField As TargetCompound
        
        Public Property Target() As TargetCompound
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CompoundCreateRequest
        Inherits Request
        
        ''' <summary>
        ''' Because this member has the same TargetCompound type as in CompoundUpdateRequest, one
        ''' TargetCompound object can be assigned to both requests; the setter shares the reference
        ''' rather than copying it.
        ''' </summary>
        Private targetField As TargetCompound
        
        Public Property Target() As TargetCompound
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an entity object with an Integer Status. The same entity-plus-status shape appears in
    ''' CloseIncidentRequest and CancelSalesOrderRequest, each with its own name for the entity
    ''' property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CloseQuoteRequest
        Inherits Request
        
        Private quoteCloseField As BusinessEntity
        
        ''' <summary>
        ''' A plain Integer with no range check or enumeration, so any value is sent as given,
        ''' including 0 when never set.
        ''' </summary>
        Private statusField As Integer
        
        Public Property QuoteClose() As BusinessEntity
            Get
                Return Me.quoteCloseField
            End Get
            Set
                Me.quoteCloseField = value
            End Set
        End Property
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CloseIncidentRequest
        Inherits Request
        
        ''' <summary>
        ''' Stored as the base BusinessEntity type. The setter keeps the caller's object, so
        ''' mutating that object after assignment changes what this request serializes.
        ''' </summary>
        Private incidentResolutionField As BusinessEntity
        
        Private statusField As Integer
        
        Public Property IncidentResolution() As BusinessEntity
            Get
                Return Me.incidentResolutionField
            End Get
            Set
                Me.incidentResolutionField = value
            End Set
        End Property
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines a contract Guid, a Boolean element IncludeCanceledLines and the
    ''' ReturnDynamicEntities attribute. Both Booleans default to False and are always written, but
    ''' only ReturnDynamicEntities sits on the request element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CloneContractRequest
        Inherits Request
        
        Private contractIdField As System.Guid
        
        Private includeCanceledLinesField As Boolean
        
        Private returnDynamicEntitiesField As Boolean
        
        Public Property ContractId() As System.Guid
            Get
                Return Me.contractIdField
            End Get
            Set
                Me.contractIdField = value
            End Set
        End Property
        
        Public Property IncludeCanceledLines() As Boolean
            Get
                Return Me.includeCanceledLinesField
            End Get
            Set
                Me.includeCanceledLinesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only MessageId and Subject, a subset of the header fields in
    ''' CheckIncomingEmailRequest and DeliverIncomingEmailRequest. These classes share no base other
    ''' than Request, so header values cannot be passed between them as one object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CheckPromoteEmailRequest
        Inherits Request
        
        Private messageIdField As String
        
        Private subjectField As String
        
        Public Property MessageId() As String
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Repeats the first six string members of DeliverIncomingEmailRequest in the same order but
    ''' lacks SubmittedBy, Importance, Body and Attachments, so building one request from the other
    ''' means copying member by member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CheckIncomingEmailRequest
        Inherits Request
        
        Private messageIdField As String
        
        Private subjectField As String
        
        Private fromField As String
        
        Private toField As String
        
        Private ccField As String
        
        Private bccField As String
        
        Public Property MessageId() As String
            Get
                Return Me.messageIdField
            End Get
            Set
                Me.messageIdField = value
            End Set
        End Property
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        Public Property From() As String
            Get
                Return Me.fromField
            End Get
            Set
                Me.fromField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Escaped with brackets as in DeliverIncomingEmailRequest; after a member-access dot, VB
        ''' accepts request.To without brackets.
        ''' </summary>
        Public Property [To]() As String
            Get
                Return Me.toField
            End Get
            Set
                Me.toField = value
            End Set
        End Property
        
        Public Property Cc() As String
            Get
                Return Me.ccField
            End Get
            Set
                Me.ccField = value
            End Set
        End Property
        
        Public Property Bcc() As String
            Get
                Return Me.bccField
            End Get
            Set
                Me.bccField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same entity-plus-Integer shape as CloseQuoteRequest, with the entity property named
    ''' OrderClose, and is equally unchecked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CancelSalesOrderRequest
        Inherits Request
        
        Private orderCloseField As BusinessEntity
        
        Private statusField As Integer
        
        Public Property OrderClose() As BusinessEntity
            Get
                Return Me.orderCloseField
            End Get
            Set
                Me.orderCloseField = value
            End Set
        End Property
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends only an incident Guid. Any computation happens outside this class, which does nothing
    ''' beyond holding the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CalculateTotalTimeIncidentRequest
        Inherits Request
        
        Private incidentIdField As System.Guid
        
        Public Property IncidentId() As System.Guid
            Get
                Return Me.incidentIdField
            End Get
            Set
                Me.incidentIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single-Guid request like the one above. Since Guid is a structure, assigning OpportunityId
    ''' copies the value, unlike the reference-typed members elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CalculateActualValueOpportunityRequest
        Inherits Request
        
        Private opportunityIdField As System.Guid
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a TargetSchedule in Target. Like the other single-target requests it neither checks
    ''' nor initialises the target, so a fresh instance serializes with no Target element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class BookRequest
        Inherits Request
        
        Private targetField As TargetSchedule
        
        Public Property Target() As TargetSchedule
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs one user Guid with an array of role Guids. XmlSerializer writes the array as a RoleIds
    ''' wrapper holding one item element per Guid; an empty array yields an empty wrapper, while
    ''' Nothing omits it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AssignUserRolesRoleRequest
        Inherits Request
        
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' The setter stores the caller's array itself, so changing its elements after assignment
        ''' changes this request, and duplicate Guids are kept.
        ''' </summary>
        Private roleIdsField() As System.Guid
        
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property RoleIds() As System.Guid()
            Get
                Return Me.roleIdsField
            End Get
            Set
                Me.roleIdsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines a TargetOwned with a SecurityPrincipal. Both are references and either can be
    ''' Nothing, in which case its element is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AssignRequest
        Inherits Request
        
        Private targetField As TargetOwned
        
        Private assigneeField As SecurityPrincipal
        
        Public Property Target() As TargetOwned
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        Public Property Assignee() As SecurityPrincipal
            Get
                Return Me.assigneeField
            End Get
            Set
                Me.assigneeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds two Guids of the same type, ProductId and SubstituteId. Nothing stops them being
    ''' swapped or equal, so each has to be set deliberately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddSubstituteProductRequest
        Inherits Request
        
        Private productIdField As System.Guid
        
        Private substituteIdField As System.Guid
        
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        Public Property SubstituteId() As System.Guid
            Get
                Return Me.substituteIdField
            End Get
            Set
                Me.substituteIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Like AddSubstituteProductRequest, this holds two Guids, KitId then ProductId, with no check
    ''' that they differ or were set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddProductToKitRequest
        Inherits Request
        
        Private kitIdField As System.Guid
        
        Private productIdField As System.Guid
        
        Public Property KitId() As System.Guid
            Get
                Return Me.kitIdField
            End Get
            Set
                Me.kitIdField = value
            End Set
        End Property
        
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends one role Guid with an array of RolePrivilege objects. The array is kept by reference
    ''' and may hold Nothing entries, which this class does not filter out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddPrivilegesRoleRequest
        Inherits Request
        
        Private roleIdField As System.Guid
        
        Private privilegesField() As RolePrivilege
        
        Public Property RoleId() As System.Guid
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
            End Set
        End Property
        
        Public Property Privileges() As RolePrivilege()
            Get
                Return Me.privilegesField
            End Get
            Set
                Me.privilegesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Uses the same one-Guid-plus-Guid-array layout as AssignUserRolesRoleRequest, with TeamId and
    ''' MemberIds; a member listed twice is sent twice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddMembersTeamRequest
        Inherits Request
        
        Private teamIdField As System.Guid
        
        Private memberIdsField() As System.Guid
        
        Public Property TeamId() As System.Guid
            Get
                Return Me.teamIdField
            End Get
            Set
                Me.teamIdField = value
            End Set
        End Property
        
        Public Property MemberIds() As System.Guid()
            Get
                Return Me.memberIdsField
            End Get
            Set
                Me.memberIdsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds two Guids, ListId and EntityId. No entity type accompanies EntityId here, unlike
    ''' AddItemCampaignRequest, which also carries an EntityName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddMemberListRequest
        Inherits Request
        
        Private listIdField As System.Guid
        
        Private entityIdField As System.Guid
        
        Public Property ListId() As System.Guid
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Identifies an item by EntityId plus EntityName, alongside CampaignId. EntityName is a type
    ''' of its own that shares its name with the property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddItemCampaignRequest
        Inherits Request
        
        Private campaignIdField As System.Guid
        
        Private entityIdField As System.Guid
        
        Private entityNameField As EntityName
        
        Public Property CampaignId() As System.Guid
            Get
                Return Me.campaignIdField
            End Get
            Set
                Me.campaignIdField = value
            End Set
        End Property
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property and its type share the name EntityName. In the As clause the name still
        ''' resolves to the type, and the XML element is named after the property.
        ''' </summary>
        Public Property EntityName() As EntityName
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same three-member shape as AddItemCampaignRequest, but the identifiers are
    ''' CampaignActivityId and ItemId, so the element names in the XML differ even though the types
    ''' match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddItemCampaignActivityRequest
        Inherits Request
        
        Private campaignActivityIdField As System.Guid
        
        Private itemIdField As System.Guid
        
        Private entityNameField As EntityName
        
        Public Property CampaignActivityId() As System.Guid
            Get
                Return Me.campaignActivityIdField
            End Get
            Set
                Me.campaignActivityIdField = value
            End Set
        End Property
        
        Public Property ItemId() As System.Guid
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
        
        Public Property EntityName() As EntityName
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries an organization Guid and an array of license key strings. Each string becomes one
    ''' item element inside a LicenseKeys wrapper, and Nothing entries are not removed here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddDeploymentLicensesRequest
        Inherits Request
        
        Private organizationIdField As System.Guid
        
        Private licenseKeysField() As String
        
        Public Property OrganizationId() As System.Guid
            Get
                Return Me.organizationIdField
            End Get
            Set
                Me.organizationIdField = value
            End Set
        End Property
        
        Public Property LicenseKeys() As String()
            Get
                Return Me.licenseKeysField
            End Get
            Set
                Me.licenseKeysField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of an asynchronous call. The AsyncCompletedEventArgs base keeps the error,
    ''' cancellation flag and user state, and this class adds the raw results array plus a typed
    ''' view of its first element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExecuteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values in the order the call produced them; Result reads only index
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build these arguments. The array is
        ''' stored as passed, not copied, and is not checked for Nothing or length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the error, cancellation flag and user state that
            ' RaiseExceptionIfNecessary and UserState later read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Response
            Get
                ' RaiseExceptionIfNecessary throws before the array is touched. It raises a
                ' TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled, so Result is readable only
                ' after success.
                Me.RaiseExceptionIfNecessary
                ' CType casts the first element to Response. An element of another type throws
                ' InvalidCastException, an empty array throws IndexOutOfRangeException, and a
                ' Nothing array throws NullReferenceException.
                Return CType(Me.results(0),Response)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same pattern as ExecuteCompletedEventArgs, but its first result is a String, the
    ''' only string-typed outcome among these argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FetchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to String goes through VB conversion rules, so a boxed Integer 5 would
                ' come back as "5" instead of throwing, and a Nothing element returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A typed view for a call whose first result is a Guid; it keeps the same error and
    ''' cancellation check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Guid
            Get
                Me.RaiseExceptionIfNecessary
                ' The first element is unboxed into a Guid copy, so later changes to the results
                ' array do not affect a value already returned.
                Return CType(Me.results(0),System.Guid)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes the first result as the base BusinessEntity type, so callers cast further to the
    ''' concrete entity they expect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessEntity
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BusinessEntity)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Its Result returns the first element cast to BusinessEntityCollection, and is otherwise
    ''' built exactly like the argument classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RetrieveMultipleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BusinessEntityCollection
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read of Result repeats the error check and the cast, and returns the same
                ' collection instance stored in the array rather than a new one.
                Return CType(Me.results(0),BusinessEntityCollection)
            End Get
        End Property
    End Class
    
End Namespace

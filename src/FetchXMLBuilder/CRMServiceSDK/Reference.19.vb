' Declares request message classes that derive from Request and each hold the arguments of one
' operation in private fields behind public read/write properties. None of them does any work. A
' caller creates an instance, assigns properties in any order and passes it on to be serialized.
' XmlSerializer then reads the public properties and writes them as elements in the namespace set
' by each class's XmlType attribute. The classes share no state, and most take one of three
' shapes: a record Guid with a typed state and integer status, an id with Base64 file content, or
' a single entity or collection payload.
Option Strict Off
Option Explicit On

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' Holds the two WinOpportunity arguments: an OpportunityClose entity and an integer Status.
    ''' Serializable opts the private fields into runtime serialization, while XmlSerializer works
    ''' from the public properties. Renaming a field therefore affects the first format, and
    ''' renaming a property changes the element name in the second. DebuggerStepThrough makes the
    ''' debugger step over these accessors, and DesignerCategory("code") keeps the editor from
    ''' opening the class in a visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class WinOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing store for OpportunityClose. The setter takes any BusinessEntity value without
        ''' inspecting it, so choosing which entity data goes out is entirely the caller's job.
        ''' </summary>
        Private opportunityCloseField As BusinessEntity
        
        ''' <summary>
        ''' Integer starts at 0. As a value type with no companion Specified member, it is written
        ''' on every serialization, so a Status that was never set goes out as 0 rather than being
        ''' left out.
        ''' </summary>
        Private statusField As Integer
        
        Public Property OpportunityClose() As BusinessEntity
            Get
                Return Me.opportunityCloseField
            End Get
            Set
                Me.opportunityCloseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores whatever Integer it is given, with no range check. Because Option Strict is Off,
        ''' assigning a Long such as 3000000000 compiles but throws OverflowException at run time,
        ''' since Integer stops at 2147483647.
        ''' </summary>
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
    ''' Declares no members, so an instance carries only what Request itself defines. It differs
    ''' from the other request classes here solely by its type and XML type name. Adding a property
    ''' would add an element to every serialized instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class WhoAmIRequest
        Inherits Request
    End Class
    
    ''' <summary>
    ''' Pairs a FetchXml query string with an integer QueryType. The two are stored separately, and
    ''' nothing here checks that the query text suits the type number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ValidateSavedQueryRequest
        Inherits Request
        
        ''' <summary>
        ''' Holds the query as raw text that is never parsed here. XmlSerializer escapes characters
        ''' such as angle brackets and ampersands when writing it, so the caller should assign plain
        ''' XML text; text that is already escaped would be escaped a second time. A Nothing value
        ''' is left out of the output entirely.
        ''' </summary>
        Private fetchXmlField As String
        
        ''' <summary>
        ''' The class attaches no meaning to particular numbers; whatever is assigned is what gets
        ''' sent.
        ''' </summary>
        Private queryTypeField As Integer
        
        Public Property FetchXml() As String
            Get
                Return Me.fetchXmlField
            End Get
            Set
                Me.fetchXmlField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, assigning the String "7" converts to 7 at run time, while a
        ''' String such as "x" throws InvalidCastException at the assignment.
        ''' </summary>
        Public Property QueryType() As Integer
            Get
                Return Me.queryTypeField
            End Get
            Set
                Me.queryTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one BusinessEntityCollection named Activities as its only argument. The accessors only
    ''' store and return the value and never enumerate or validate its items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ValidateRequest
        Inherits Request
        
        Private activitiesField As BusinessEntityCollection
        
        ''' <summary>
        ''' The property name Activities becomes the element name XmlSerializer writes. Renaming it
        ''' changes the message even though callers updated to the new name would still build.
        ''' </summary>
        Public Property Activities() As BusinessEntityCollection
            Get
                Return Me.activitiesField
            End Get
            Set
                Me.activitiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries file content for a sales literature item as four independent values: the item Guid,
    ''' the data already encoded as Base64 text, a file name and a MIME type. No setter encodes,
    ''' decodes or checks anything, so raw bytes must be converted first, for example with
    ''' Convert.ToBase64String. That turns every three bytes into four characters, so a 3000-byte
    ''' file becomes a 4000-character string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UploadFromBase64DataSalesLiteratureItemRequest
        Inherits Request
        
        ''' <summary>
        ''' Guid is a structure, so assigning SalesLiteratureItemId copies the value; changing the
        ''' caller's variable afterwards does not alter this request.
        ''' </summary>
        Private salesLiteratureItemIdField As System.Guid
        
        ''' <summary>
        ''' Starts as Nothing, and while it stays Nothing, XmlSerializer omits the Base64Data
        ''' element rather than writing an empty one.
        ''' </summary>
        Private base64DataField As String
        
        ''' <summary>
        ''' Sent exactly as assigned; no path parts are stripped and no characters are checked here.
        ''' </summary>
        Private fileNameField As String
        
        ''' <summary>
        ''' Free text that nothing in this class ties to the actual content of Base64Data.
        ''' </summary>
        Private mimeTypeField As String
        
        Public Property SalesLiteratureItemId() As System.Guid
            Get
                Return Me.salesLiteratureItemIdField
            End Get
            Set
                Me.salesLiteratureItemIdField = value
            End Set
        End Property
        
        Public Property Base64Data() As String
            Get
                Return Me.base64DataField
            End Get
            Set
                Me.base64DataField = value
            End Set
        End Property
        
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        Public Property MimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same four-value layout as the sales literature upload above, addressed by AnnotationId
    ''' instead. The upload classes share no base beyond Request, so a change made to one of them
    ''' does not carry over to the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UploadFromBase64DataAnnotationRequest
        Inherits Request
        
        ''' <summary>
        ''' Names the annotation that receives the content; the class does not check that the Guid
        ''' refers to an existing record.
        ''' </summary>
        Private annotationIdField As System.Guid
        
        ''' <summary>
        ''' Base64 length is four characters per started group of three bytes, so a 10-byte
        ''' attachment becomes 16 characters. The 10 bytes round up to 12, 12 / 3 × 4 gives 16, and
        ''' the last group is padded with equals signs.
        ''' </summary>
        Private base64DataField As String
        
        Private fileNameField As String
        
        ''' <summary>
        ''' Kept separate from FileName; nothing derives one from the other, such as a type from the
        ''' file extension.
        ''' </summary>
        Private mimeTypeField As String
        
        Public Property AnnotationId() As System.Guid
            Get
                Return Me.annotationIdField
            End Get
            Set
                Me.annotationIdField = value
            End Set
        End Property
        
        Public Property Base64Data() As String
            Get
                Return Me.base64DataField
            End Get
            Set
                Me.base64DataField = value
            End Set
        End Property
        
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        Public Property MimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Third upload variant, keyed by ActivityMimeAttachmentId. XmlSerializer derives element names
    ''' from these property names, so renaming any property changes what is written, even though
    ''' code using it would still compile after a matching rename.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UploadFromBase64DataActivityMimeAttachmentRequest
        Inherits Request
        
        Private activityMimeAttachmentIdField As System.Guid
        
        ''' <summary>
        ''' Base64 text uses only letters, digits, plus, slash and equals padding, none of which XML
        ''' needs to escape. Any other text assigned here is sent unchanged all the same.
        ''' </summary>
        Private base64DataField As String
        
        Private fileNameField As String
        
        Private mimeTypeField As String
        
        Public Property ActivityMimeAttachmentId() As System.Guid
            Get
                Return Me.activityMimeAttachmentIdField
            End Get
            Set
                Me.activityMimeAttachmentIdField = value
            End Set
        End Property
        
        Public Property Base64Data() As String
            Get
                Return Me.base64DataField
            End Get
            Set
                Me.base64DataField = value
            End Set
        End Property
        
        Public Property FileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        Public Property MimeType() As String
            Get
                Return Me.mimeTypeField
            End Get
            Set
                Me.mimeTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Targets one user by UserId and carries the new settings as a BusinessEntity. The two are set
    ''' independently, and nothing here checks that the settings belong to that user.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UpdateUserSettingsSystemUserRequest
        Inherits Request
        
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' Typed as the general BusinessEntity, so the compiler accepts any value of that type here
        ''' and this class does not constrain the shape of the settings.
        ''' </summary>
        Private settingsField As BusinessEntity
        
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property Settings() As BusinessEntity
            Get
                Return Me.settingsField
            End Get
            Set
                Me.settingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a single TargetUpdate argument, so what is updated is decided entirely by the value
    ''' assigned to Target. No constructor fills it in, so a fresh instance holds that type's
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UpdateRequest
        Inherits Request
        
        Private targetField As TargetUpdate
        
        ''' <summary>
        ''' The setter replaces the stored value outright; assigning a second target discards the
        ''' first rather than combining them.
        ''' </summary>
        Public Property Target() As TargetUpdate
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Needs only the sales order Guid. UnlockInvoicePricingRequest below has the same one-Guid
    ''' shape for an invoice. As separate classes, each gets its own XML type name from its class
    ''' name, which is what tells the two apart when serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UnlockSalesOrderPricingRequest
        Inherits Request
        
        ''' <summary>
        ''' Being a value type, the id is written even if never set, so forgetting to assign it does
        ''' not drop the element.
        ''' </summary>
        Private salesOrderIdField As System.Guid
        
        Public Property SalesOrderId() As System.Guid
            Get
                Return Me.salesOrderIdField
            End Get
            Set
                Me.salesOrderIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-argument request that identifies an invoice by Guid; besides whatever Request
    ''' defines, InvoiceId is its whole content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class UnlockInvoicePricingRequest
        Inherits Request
        
        Private invoiceIdField As System.Guid
        
        Public Property InvoiceId() As System.Guid
            Get
                Return Me.invoiceIdField
            End Get
            Set
                Me.invoiceIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' First of the SetState classes that fill the rest of the file. Each carries the Guid of one
    ''' record, a state typed with its own type, and a status as a plain Integer, and stores the
    ''' three independently. Nothing here checks that the status suits the state, so keeping the
    ''' pair consistent is the caller's job.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateWFProcessInstanceRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Only the state is constrained by its type; the status beside it accepts any Integer the
        ''' compiler allows.
        ''' </summary>
        Private wFProcessInstanceStateField As WFProcessInstanceState
        
        ''' <summary>
        ''' Plain Integer, so whatever number the caller assigns is stored even if it belongs with a
        ''' different state.
        ''' </summary>
        Private wFProcessInstanceStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property has the same name as its type. XmlSerializer names the element after the
        ''' property, not the type, so renaming one does not rename the other.
        ''' </summary>
        Public Property WFProcessInstanceState() As WFProcessInstanceState
            Get
                Return Me.wFProcessInstanceStateField
            End Get
            Set
                Me.wFProcessInstanceStateField = value
            End Set
        End Property
        
        Public Property WFProcessInstanceStatus() As Integer
            Get
                Return Me.wFProcessInstanceStatusField
            End Get
            Set
                Me.wFProcessInstanceStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries EntityId, UserQueryState and UserQueryStatus with the same independent storage as
    ''' the other SetState classes; setting one property leaves the other two untouched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateUserQueryRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private userQueryStateField As UserQueryState
        
        ''' <summary>
        ''' With Option Strict Off, assigning the Double 2.5 to UserQueryStatus compiles and rounds
        ''' to 2, because conversion to Integer rounds halves to the nearest even number; 3.5 would
        ''' become 4.
        ''' </summary>
        Private userQueryStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property UserQueryState() As UserQueryState
            Get
                Return Me.userQueryStateField
            End Get
            Set
                Me.userQueryStateField = value
            End Set
        End Property
        
        Public Property UserQueryStatus() As Integer
            Get
                Return Me.userQueryStatusField
            End Get
            Set
                Me.userQueryStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Worked case: assign TaskState, then set TaskStatus to 5. Reading back gives the same state
    ''' and 5, since each accessor touches only its own field and no property recomputes another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateTaskRequest
        Inherits Request
        
        ''' <summary>
        ''' Unlike a String field, this one cannot be Nothing; an unassigned Guid is still a value
        ''' and is written like any other.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Private taskStateField As TaskState
        
        Private taskStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property TaskState() As TaskState
            Get
                Return Me.taskStateField
            End Get
            Set
                Me.taskStateField = value
            End Set
        End Property
        
        Public Property TaskStatus() As Integer
            Get
                Return Me.taskStatusField
            End Get
            Set
                Me.taskStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Addresses a system user record by EntityId. Because the class is marked Serializable,
    ''' runtime serialization stores the three private fields by name. Renaming systemUserStateField
    ''' or its siblings changes that format even though the XML form stays the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateSystemUserRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private systemUserStateField As SystemUserState
        
        Private systemUserStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property SystemUserState() As SystemUserState
            Get
                Return Me.systemUserStateField
            End Get
            Set
                Me.systemUserStateField = value
            End Set
        End Property
        
        Public Property SystemUserStatus() As Integer
            Get
                Return Me.systemUserStatusField
            End Get
            Set
                Me.systemUserStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Service appointment variant of the same three-value message. DebuggerStepThrough on the
    ''' class means that stepping into ServiceAppointmentStatus from calling code lands back in the
    ''' caller instead of inside the setter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateServiceAppointmentRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private serviceAppointmentStateField As ServiceAppointmentState
        
        Private serviceAppointmentStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property ServiceAppointmentState() As ServiceAppointmentState
            Get
                Return Me.serviceAppointmentStateField
            End Get
            Set
                Me.serviceAppointmentStateField = value
            End Set
        End Property
        
        Public Property ServiceAppointmentStatus() As Integer
            Get
                Return Me.serviceAppointmentStatusField
            End Get
            Set
                Me.serviceAppointmentStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sales order variant. Each SetState class declares its own EntityId rather than inheriting
    ''' one from a shared SetState type, so a change to that property must be repeated in every such
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateSalesOrderRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private salesOrderStateField As SalesOrderState
        
        ''' <summary>
        ''' Holds the number exactly as set. A 0 here means either an explicit 0 or a status never
        ''' assigned, and the class keeps no flag to tell the two apart.
        ''' </summary>
        Private salesOrderStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property SalesOrderState() As SalesOrderState
            Get
                Return Me.salesOrderStateField
            End Get
            Set
                Me.salesOrderStateField = value
            End Set
        End Property
        
        Public Property SalesOrderStatus() As Integer
            Get
                Return Me.salesOrderStatusField
            End Get
            Set
                Me.salesOrderStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Relationship role variant. The XmlType attribute gives no TypeName, so the XML type name
    ''' comes from the class name, and renaming the class changes that name in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateRelationshipRoleRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private relationshipRoleStateField As RelationshipRoleState
        
        Private relationshipRoleStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property RelationshipRoleState() As RelationshipRoleState
            Get
                Return Me.relationshipRoleStateField
            End Get
            Set
                Me.relationshipRoleStateField = value
            End Set
        End Property
        
        Public Property RelationshipRoleStatus() As Integer
            Get
                Return Me.relationshipRoleStatusField
            End Get
            Set
                Me.relationshipRoleStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Quote variant. Assigning QuoteStatus is a plain field write with no side effect, so setting
    ''' the status before or after QuoteState yields the same object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateQuoteRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private quoteStateField As QuoteState
        
        Private quoteStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property QuoteState() As QuoteState
            Get
                Return Me.quoteStateField
            End Get
            Set
                Me.quoteStateField = value
            End Set
        End Property
        
        Public Property QuoteStatus() As Integer
            Get
                Return Me.quoteStatusField
            End Get
            Set
                Me.quoteStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Quote close variant. The three values read back unchanged until the next assignment, since
    ''' no accessor in this class transforms or normalises them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateQuoteCloseRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private quoteCloseStateField As QuoteCloseState
        
        Private quoteCloseStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property QuoteCloseState() As QuoteCloseState
            Get
                Return Me.quoteCloseStateField
            End Get
            Set
                Me.quoteCloseStateField = value
            End Set
        End Property
        
        Public Property QuoteCloseStatus() As Integer
            Get
                Return Me.quoteCloseStatusField
            End Get
            Set
                Me.quoteCloseStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Product variant. One instance can be reused for several records by reassigning EntityId
    ''' between uses, because no property caches anything derived from another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateProductRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private productStateField As ProductState
        
        Private productStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property ProductState() As ProductState
            Get
                Return Me.productStateField
            End Get
            Set
                Me.productStateField = value
            End Set
        End Property
        
        Public Property ProductStatus() As Integer
            Get
                Return Me.productStatusField
            End Get
            Set
                Me.productStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Price level variant. Nothing here synchronises access, so two threads setting
    ''' PriceLevelState and PriceLevelStatus on one object can leave a mix of both callers' values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStatePriceLevelRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private priceLevelStateField As PriceLevelState
        
        Private priceLevelStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property PriceLevelState() As PriceLevelState
            Get
                Return Me.priceLevelStateField
            End Get
            Set
                Me.priceLevelStateField = value
            End Set
        End Property
        
        Public Property PriceLevelStatus() As Integer
            Get
                Return Me.priceLevelStatusField
            End Get
            Set
                Me.priceLevelStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Phone call variant. Nothing links PhoneCallState and PhoneCallStatus, so changing the state
    ''' alone leaves the earlier status in place for the next serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStatePhoneCallRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private phoneCallStateField As PhoneCallState
        
        Private phoneCallStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property PhoneCallState() As PhoneCallState
            Get
                Return Me.phoneCallStateField
            End Get
            Set
                Me.phoneCallStateField = value
            End Set
        End Property
        
        Public Property PhoneCallStatus() As Integer
            Get
                Return Me.phoneCallStatusField
            End Get
            Set
                Me.phoneCallStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Order close variant. Status example: after OrderCloseStatus is set to 3 and later to 0, the
    ''' stored value is 0 and it is still serialized, exactly as if the property had never been set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateOrderCloseRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private orderCloseStateField As OrderCloseState
        
        Private orderCloseStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property OrderCloseState() As OrderCloseState
            Get
                Return Me.orderCloseStateField
            End Get
            Set
                Me.orderCloseStateField = value
            End Set
        End Property
        
        Public Property OrderCloseStatus() As Integer
            Get
                Return Me.orderCloseStatusField
            End Get
            Set
                Me.orderCloseStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Opportunity variant, distinct from WinOpportunityRequest at the top of the file. This one
    ''' sets a typed OpportunityState with a status, while that one carries an OpportunityClose
    ''' entity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateOpportunityRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private opportunityStateField As OpportunityState
        
        Private opportunityStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property OpportunityState() As OpportunityState
            Get
                Return Me.opportunityStateField
            End Get
            Set
                Me.opportunityStateField = value
            End Set
        End Property
        
        Public Property OpportunityStatus() As Integer
            Get
                Return Me.opportunityStatusField
            End Get
            Set
                Me.opportunityStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Opportunity close variant. Its property names carry the OpportunityClose prefix, which
    ''' XmlSerializer turns into element names such as OpportunityCloseState and
    ''' OpportunityCloseStatus.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateOpportunityCloseRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private opportunityCloseStateField As OpportunityCloseState
        
        Private opportunityCloseStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property OpportunityCloseState() As OpportunityCloseState
            Get
                Return Me.opportunityCloseStateField
            End Get
            Set
                Me.opportunityCloseStateField = value
            End Set
        End Property
        
        Public Property OpportunityCloseStatus() As Integer
            Get
                Return Me.opportunityCloseStatusField
            End Get
            Set
                Me.opportunityCloseStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' New_Trials variant with the same three-value layout. The underscore in the property names is
    ''' kept in the element names, since an underscore is a valid XML name character and
    ''' XmlSerializer uses the names unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_TrialsRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private new_TrialsStateField As New_TrialsState
        
        Private new_TrialsStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property New_TrialsState() As New_TrialsState
            Get
                Return Me.new_TrialsStateField
            End Get
            Set
                Me.new_TrialsStateField = value
            End Set
        End Property
        
        Public Property New_TrialsStatus() As Integer
            Get
                Return Me.new_TrialsStatusField
            End Get
            Set
                Me.new_TrialsStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' New_TimeTrack variant. XmlSerializer writes Guid properties in its standard Guid text form,
    ''' so EntityId needs no formatting by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_TimeTrackRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private new_TimeTrackStateField As New_TimeTrackState
        
        Private new_TimeTrackStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property New_TimeTrackState() As New_TimeTrackState
            Get
                Return Me.new_TimeTrackStateField
            End Get
            Set
                Me.new_TimeTrackStateField = value
            End Set
        End Property
        
        Public Property New_TimeTrackStatus() As Integer
            Get
                Return Me.new_TimeTrackStatusField
            End Get
            Set
                Me.new_TimeTrackStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' New_Submitted variant. A fresh instance comes from the implicit public parameterless
    ''' constructor, which XmlSerializer also needs, and starts with every field at its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_SubmittedRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private new_SubmittedStateField As New_SubmittedState
        
        Private new_SubmittedStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property New_SubmittedState() As New_SubmittedState
            Get
                Return Me.new_SubmittedStateField
            End Get
            Set
                Me.new_SubmittedStateField = value
            End Set
        End Property
        
        Public Property New_SubmittedStatus() As Integer
            Get
                Return Me.new_SubmittedStatusField
            End Get
            Set
                Me.new_SubmittedStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' New_Site variant. The status field is a plain Integer, so any value from -2147483648 to
    ''' 2147483647 is stored, negatives included, with no check that it names a real status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_SiteRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private new_SiteStateField As New_SiteState
        
        Private new_SiteStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property New_SiteState() As New_SiteState
            Get
                Return Me.new_SiteStateField
            End Get
            Set
                Me.new_SiteStateField = value
            End Set
        End Property
        
        Public Property New_SiteStatus() As Integer
            Get
                Return Me.new_SiteStatusField
            End Get
            Set
                Me.new_SiteStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' New_SiteContact variant. Setting New_SiteContactState alone does not reset
    ''' New_SiteContactStatus, so an instance reused across records keeps the status from its
    ''' previous use until it is assigned again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_SiteContactRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private new_SiteContactStateField As New_SiteContactState
        
        Private new_SiteContactStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property New_SiteContactState() As New_SiteContactState
            Get
                Return Me.new_SiteContactStateField
            End Get
            Set
                Me.new_SiteContactStateField = value
            End Set
        End Property
        
        Public Property New_SiteContactStatus() As Integer
            Get
                Return Me.new_SiteContactStatusField
            End Get
            Set
                Me.new_SiteContactStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' New_ServcieCode variant, whose names are used exactly as spelled. Because XmlSerializer
    ''' writes property names as element names, any rename here changes the elements written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_ServcieCodeRequest
        Inherits Request
        
        Private entityIdField As System.Guid
        
        Private new_ServcieCodeStateField As New_ServcieCodeState
        
        Private new_ServcieCodeStatusField As Integer
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property New_ServcieCodeState() As New_ServcieCodeState
            Get
                Return Me.new_ServcieCodeStateField
            End Get
            Set
                Me.new_ServcieCodeStateField = value
            End Set
        End Property
        
        Public Property New_ServcieCodeStatus() As Integer
            Get
                Return Me.new_ServcieCodeStatusField
            End Get
            Set
                Me.new_ServcieCodeStatusField = value
            End Set
        End Property
    End Class
    
End Namespace

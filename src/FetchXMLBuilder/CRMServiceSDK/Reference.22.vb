' Declares data-only request messages, each a Request subclass marked Serializable and bound by
' XmlTypeAttribute to one shared web-services XML namespace, so an XmlSerializer can turn any of
' them into the body of one remote call. A caller builds an instance with its parameterless
' constructor, assigns properties and serializes it; every getter returns its backing field and
' every setter stores the value unchanged, with no validation, initial values or cross-member
' rules. Public properties become child elements named after the property, in declaration order,
' except ReturnDynamicEntities, which XmlAttribute turns into an attribute of the request element.
' Guid, Boolean and Integer members are value types with no Specified companion, so they are
' always written, while String or array members left as Nothing are left out. No state is shared
' between classes or instances, and several classes have identical shapes, so only the class
' chosen, through its XML type name, distinguishes those requests.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PublishAllXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' DebuggerNonUserCode marks this constructor as non-user code, so debugger stepping skips
        ''' it. XmlSerializer needs a public parameterless constructor to create an instance when
        ''' reading one back. With no fields declared, a serialized PublishAllXmlRequest is an empty
        ''' element whose type name is its whole content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Runs Request's parameterless constructor before anything in this class executes;
            ' Visual Basic would insert the same call if the line were absent, so the line only
            ' makes the chaining explicit.
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ModifyAccessRequest
        Inherits Request
        
        ''' <summary>
        ''' The Target setter stores whatever is assigned, Nothing included; no member of this class
        ''' checks it or looks inside it.
        ''' </summary>
        Private targetField As TargetOwned
        
        ''' <summary>
        ''' Private fields are never written by the serializer; only the public properties below
        ''' reach the XML, and their declaration order, not the field order, sets the element
        ''' sequence.
        ''' </summary>
        Private principalAccessField As PrincipalAccess
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' ModifyAccessRequest and GrantAccessRequest declare the same two properties in the same
        ''' order, so their XML bodies match and only the type name written for each class tells
        ''' them apart; editing one class does not change the other.
        ''' </summary>
        Public Property Target() As TargetOwned
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property and its type share the name PrincipalAccess; the As clause still names the
        ''' type, and the serialized element takes the property name.
        ''' </summary>
        Public Property PrincipalAccess() As PrincipalAccess
            Get
                Return Me.principalAccessField
            End Get
            Set
                Me.principalAccessField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class MergeRequest
        Inherits Request
        
        ''' <summary>
        ''' MergeRequest is written with its elements in this order: Target, SubordinateId,
        ''' UpdateContent, PerformParentingChecks; reordering the property declarations reorders the
        ''' XML the receiver gets.
        ''' </summary>
        Private targetField As TargetMerge
        
        ''' <summary>
        ''' Guid is a value type with no matching Specified member, so the serializer always writes
        ''' SubordinateId, assigned or not; the XML cannot express its absence.
        ''' </summary>
        Private subordinateIdField As System.Guid
        
        ''' <summary>
        ''' Typed as BusinessEntity, so the setter accepts an instance of that type or of any
        ''' derived type and stores it without inspection.
        ''' </summary>
        Private updateContentField As BusinessEntity
        
        ''' <summary>
        ''' False until assigned and, as a value type, always emitted; for example, a new
        ''' MergeRequest with only Target set still serializes PerformParentingChecks as false.
        ''' </summary>
        Private performParentingChecksField As Boolean
        
        ''' <summary>
        ''' Leaves every field at its type default; callers assign properties afterward, and the
        ''' serializer uses this same constructor when reading an instance back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Target() As TargetMerge
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No member here compares SubordinateId with Target or UpdateContent, so any combination
        ''' of values is accepted.
        ''' </summary>
        Public Property SubordinateId() As System.Guid
            Get
                Return Me.subordinateIdField
            End Get
            Set
                Me.subordinateIdField = value
            End Set
        End Property
        
        Public Property UpdateContent() As BusinessEntity
            Get
                Return Me.updateContentField
            End Get
            Set
                Me.updateContentField = value
            End Set
        End Property
        
        Public Property PerformParentingChecks() As Boolean
            Get
                Return Me.performParentingChecksField
            End Get
            Set
                Me.performParentingChecksField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class MakeUnvailableToOrganizationTemplateRequest
        Inherits Request
        
        ''' <summary>
        ''' Sole payload of MakeUnvailableToOrganizationTemplateRequest. The class mirrors
        ''' MakeAvailableToOrganizationTemplateRequest member for member, so picking the wrong class
        ''' still produces well-formed XML, only under the other type name.
        ''' </summary>
        Private templateIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property TemplateId() As System.Guid
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class MakeAvailableToOrganizationTemplateRequest
        Inherits Request
        
        Private templateIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As a Guid, TemplateId is always written; nothing here checks that a template id was
        ''' actually assigned before serialization.
        ''' </summary>
        Public Property TemplateId() As System.Guid
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LoseOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' OpportunityClose holds a BusinessEntity passed through untouched; this class does not
        ''' check its concrete type or contents.
        ''' </summary>
        Private opportunityCloseField As BusinessEntity
        
        ''' <summary>
        ''' Any Integer is accepted, negatives included, and 0 is written when Status is never set;
        ''' this class gives its values no meaning of its own.
        ''' </summary>
        Private statusField As Integer
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityClose() As BusinessEntity
            Get
                Return Me.opportunityCloseField
            End Get
            Set
                Me.opportunityCloseField = value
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LockSalesOrderPricingRequest
        Inherits Request
        
        ''' <summary>
        ''' LockSalesOrderPricingRequest and LockInvoicePricingRequest each carry a single Guid, but
        ''' the element names differ (SalesOrderId versus InvoiceId), so the two XML bodies are not
        ''' interchangeable even apart from the type name.
        ''' </summary>
        Private salesOrderIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property SalesOrderId() As System.Guid
            Get
                Return Me.salesOrderIdField
            End Get
            Set
                Me.salesOrderIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LockInvoicePricingRequest
        Inherits Request
        
        Private invoiceIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property InvoiceId() As System.Guid
            Get
                Return Me.invoiceIdField
            End Get
            Set
                Me.invoiceIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class IsBackOfficeInstalledRequest
        Inherits Request
        
        ''' <summary>
        ''' IsBackOfficeInstalledRequest, like PublishAllXmlRequest and ExportAllXmlRequest, has no
        ''' members of its own; the request is fully described by its XML type name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class InstantiateTemplateRequest
        Inherits Request
        
        ''' <summary>
        ''' InstantiateTemplateRequest writes TemplateId, ObjectType, ObjectId and Subject as child
        ''' elements in that order, and ReturnDynamicEntities as an attribute of the request
        ''' element.
        ''' </summary>
        Private templateIdField As System.Guid
        
        ''' <summary>
        ''' A String left as Nothing is omitted from the XML rather than written, so ObjectType and
        ''' Subject may be missing from the output while the two Guid members are always present.
        ''' </summary>
        Private objectTypeField As String
        
        Private objectIdField As System.Guid
        
        Private subjectField As String
        
        Private returnDynamicEntitiesField As Boolean
        
        ''' <summary>
        ''' Nothing is initialized here: ObjectType and Subject start as Nothing, and the Guids and
        ''' the Boolean start at their type defaults, which are what gets written if they are never
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property TemplateId() As System.Guid
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
            End Set
        End Property
        
        Public Property ObjectType() As String
            Get
                Return Me.objectTypeField
            End Get
            Set
                Me.objectTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ObjectId relates to ObjectType only through how callers use them; the class does not
        ''' check that both are set or that they agree.
        ''' </summary>
        Public Property ObjectId() As System.Guid
            Get
                Return Me.objectIdField
            End Get
            Set
                Me.objectIdField = value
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
        
        ''' <summary>
        ''' XmlAttribute makes this an attribute of the request element instead of a child element;
        ''' for example, leaving it unset writes ReturnDynamicEntities="false" and setting True
        ''' writes "true". As an attribute it takes no part in element ordering.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class InitializeFromRequest
        Inherits Request
        
        ''' <summary>
        ''' InitializeFromRequest sends EntityMoniker, TargetEntityName and TargetFieldType as
        ''' elements in that order; ReturnDynamicEntities is written on the request element as an
        ''' attribute.
        ''' </summary>
        Private entityMonikerField As Moniker
        
        ''' <summary>
        ''' TargetEntityName is free text; no list of allowed names is checked here, and Nothing
        ''' leaves the element out.
        ''' </summary>
        Private targetEntityNameField As String
        
        Private targetFieldTypeField As TargetFieldType
        
        Private returnDynamicEntitiesField As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property EntityMoniker() As Moniker
            Get
                Return Me.entityMonikerField
            End Get
            Set
                Me.entityMonikerField = value
            End Set
        End Property
        
        Public Property TargetEntityName() As String
            Get
                Return Me.targetEntityNameField
            End Get
            Set
                Me.targetEntityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property and its type share the name TargetFieldType; the serialized element is
        ''' named after the property.
        ''' </summary>
        Public Property TargetFieldType() As TargetFieldType
            Get
                Return Me.targetFieldTypeField
            End Get
            Set
                Me.targetFieldTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same mapping as in InstantiateTemplateRequest: unset writes false, True writes true, and
        ''' the attribute does not affect element order.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ImportXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' String content is escaped on serialization, so an XML document placed here travels as
        ''' text; for example, an assigned value of &lt;root/&gt; appears as &amp;lt;root/&amp;gt;
        ''' inside ParameterXml, not as a nested element.
        ''' </summary>
        Private parameterXmlField As String
        
        ''' <summary>
        ''' CustomizationXml follows ParameterXml in the output; both are held as plain strings, and
        ''' this class neither parses them nor checks that they are well-formed XML.
        ''' </summary>
        Private customizationXmlField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ParameterXml() As String
            Get
                Return Me.parameterXmlField
            End Get
            Set
                Me.parameterXmlField = value
            End Set
        End Property
        
        Public Property CustomizationXml() As String
            Get
                Return Me.customizationXmlField
            End Get
            Set
                Me.customizationXmlField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ImportAllXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' ImportAllXmlRequest carries only CustomizationXml, escaped the same way as in
        ''' ImportXmlRequest; a Nothing value produces a request element with no children.
        ''' </summary>
        Private customizationXmlField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CustomizationXml() As String
            Get
                Return Me.customizationXmlField
            End Get
            Set
                Me.customizationXmlField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class HandleRequest
        Inherits Request
        
        ''' <summary>
        ''' Target comes first, then SourceQueueId; the Guid is always written, so a caller that
        ''' never assigns it still sends a SourceQueueId element.
        ''' </summary>
        Private targetField As TargetQueued
        
        Private sourceQueueIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Target() As TargetQueued
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        Public Property SourceQueueId() As System.Guid
            Get
                Return Me.sourceQueueIdField
            End Get
            Set
                Me.sourceQueueIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GrantAccessRequest
        Inherits Request
        
        ''' <summary>
        ''' Same members and order as ModifyAccessRequest; edits to one class do not carry over to
        ''' the other.
        ''' </summary>
        Private targetField As TargetOwned
        
        Private principalAccessField As PrincipalAccess
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Target() As TargetOwned
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        Public Property PrincipalAccess() As PrincipalAccess
            Get
                Return Me.principalAccessField
            End Get
            Set
                Me.principalAccessField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetTrackingTokenEmailRequest
        Inherits Request
        
        ''' <summary>
        ''' Lone String member; if Subject is Nothing, the GetTrackingTokenEmailRequest element is
        ''' written with no children.
        ''' </summary>
        Private subjectField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetSalesOrderProductsFromOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' The two Guids are written as OpportunityId, then SalesOrderId; both are always present
        ''' in the XML, and no check ties one to the other.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private salesOrderIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        Public Property SalesOrderId() As System.Guid
            Get
                Return Me.salesOrderIdField
            End Get
            Set
                Me.salesOrderIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetQuoteProductsFromOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' GetQuoteProductsFromOpportunityRequest and GetInvoiceProductsFromOpportunityRequest
        ''' repeat the OpportunityId-plus-second-id shape; only the second element's name and the
        ''' type name differ.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private quoteIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        Public Property QuoteId() As System.Guid
            Get
                Return Me.quoteIdField
            End Get
            Set
                Me.quoteIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetQuantityDecimalRequest
        Inherits Request
        
        ''' <summary>
        ''' GetQuantityDecimalRequest writes Target, ProductId and UoMId in that order; the two
        ''' Guids are always emitted.
        ''' </summary>
        Private targetField As TargetQuantify
        
        Private productIdField As System.Guid
        
        Private uoMIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property Target() As TargetQuantify
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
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
        
        ''' <summary>
        ''' The element name copies the property name exactly, UoMId with that casing, since no
        ''' XmlElement attribute renames it; renaming the property changes the XML the receiver
        ''' sees.
        ''' </summary>
        Public Property UoMId() As System.Guid
            Get
                Return Me.uoMIdField
            End Get
            Set
                Me.uoMIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GetInvoiceProductsFromOpportunityRequest
        Inherits Request
        
        Private opportunityIdField As System.Guid
        
        Private invoiceIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        Public Property InvoiceId() As System.Guid
            Get
                Return Me.invoiceIdField
            End Get
            Set
                Me.invoiceIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GenerateSalesOrderFromOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' The three Generate...FromOpportunityRequest classes share the same members: the
        ''' OpportunityId and ColumnSet elements, plus the ReturnDynamicEntities attribute.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        ''' <summary>
        ''' Declared as ColumnSetBase, so an instance of that type or of any derived type can be
        ''' assigned; the setter stores it without inspection.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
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
        
        ''' <summary>
        ''' Mapped to an attribute like the other ReturnDynamicEntities members; its False default
        ''' is still written as an attribute value.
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GenerateQuoteFromOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' Same shape as GenerateSalesOrderFromOpportunityRequest; OpportunityId is always written,
        ''' and ColumnSet is whatever the caller assigned.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class GenerateInvoiceFromOpportunityRequest
        Inherits Request
        
        ''' <summary>
        ''' Third class with this identical shape; keeping the three in step is manual, because none
        ''' of them derives from another.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class FulfillSalesOrderRequest
        Inherits Request
        
        ''' <summary>
        ''' OrderClose takes the position OpportunityClose has in LoseOpportunityRequest, with an
        ''' Integer Status after it; the differing element names keep the two bodies distinct.
        ''' </summary>
        Private orderCloseField As BusinessEntity
        
        ''' <summary>
        ''' Same rule as the other Status members: any Integer passes through, and 0 is written when
        ''' Status is unset.
        ''' </summary>
        Private statusField As Integer
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class FindParentResourceGroupRequest
        Inherits Request
        
        ''' <summary>
        ''' ParentId is a Guid, so it is always written ahead of ChildrenIds.
        ''' </summary>
        Private parentIdField As System.Guid
        
        ''' <summary>
        ''' Array member: Nothing omits the ChildrenIds element entirely, a zero-length array writes
        ''' it with no items, and each Guid becomes one child item element in array order.
        ''' </summary>
        Private childrenIdsField() As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ParentId() As System.Guid
            Get
                Return Me.parentIdField
            End Get
            Set
                Me.parentIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so changing an element through
        ''' any reference to it changes what a later serialization writes.
        ''' </summary>
        Public Property ChildrenIds() As System.Guid()
            Get
                Return Me.childrenIdsField
            End Get
            Set
                Me.childrenIdsField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class FetchXmlToQueryExpressionRequest
        Inherits Request
        
        ''' <summary>
        ''' The fetch query travels as an escaped string; for example, &lt;fetch&gt; becomes
        ''' &amp;lt;fetch&amp;gt; in the output, and the text is not parsed or validated here.
        ''' </summary>
        Private fetchXmlField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property FetchXml() As String
            Get
                Return Me.fetchXmlField
            End Get
            Set
                Me.fetchXmlField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExportXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' ParameterXml is the only member; the same escaping applies, and Nothing gives an empty
        ''' request element.
        ''' </summary>
        Private parameterXmlField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ParameterXml() As String
            Get
                Return Me.parameterXmlField
            End Get
            Set
                Me.parameterXmlField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExportAllXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' ExportAllXmlRequest declares no members, so its serialized form is an empty element
        ''' identified only by its type name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExpandCalendarRequest
        Inherits Request
        
        ''' <summary>
        ''' CalendarId, Start and End are written in that order; no check here ensures that Start
        ''' comes before End or that either is set.
        ''' </summary>
        Private calendarIdField As System.Guid
        
        Private startField As CrmDateTime
        
        Private endField As CrmDateTime
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CalendarId() As System.Guid
            Get
                Return Me.calendarIdField
            End Get
            Set
                Me.calendarIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The CrmDateTime is stored exactly as assigned; this class does no conversion or range
        ''' check on it.
        ''' </summary>
        Public Property Start() As CrmDateTime
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        ''' <summary>
        ''' End is bracketed because it is a Visual Basic keyword; the brackets are not part of the
        ''' name, so the property and its XML element are both called End.
        ''' </summary>
        Public Property [End]() As CrmDateTime
            Get
                Return Me.endField
            End Get
            Set
                Me.endField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExecuteWFProcessRequest
        Inherits Request
        
        ''' <summary>
        ''' ProcessId is written before EntityMoniker and, being a Guid, is always present in the
        ''' XML.
        ''' </summary>
        Private processIdField As System.Guid
        
        Private entityMonikerField As Moniker
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property ProcessId() As System.Guid
            Get
                Return Me.processIdField
            End Get
            Set
                Me.processIdField = value
            End Set
        End Property
        
        Public Property EntityMoniker() As Moniker
            Get
                Return Me.entityMonikerField
            End Get
            Set
                Me.entityMonikerField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExecuteFetchRequest
        Inherits Request
        
        ''' <summary>
        ''' Same string handling as FetchXmlToQueryExpressionRequest: the query is escaped text, and
        ''' Nothing omits the element.
        ''' </summary>
        Private fetchXmlField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property FetchXml() As String
            Get
                Return Me.fetchXmlField
            End Get
            Set
                Me.fetchXmlField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExecuteCampaignActivityRequest
        Inherits Request
        
        ''' <summary>
        ''' ExecuteCampaignActivityRequest writes five elements in the order CampaignActivityId,
        ''' Propagate, Activity, TemplateId, OwnershipOptions.
        ''' </summary>
        Private campaignActivityIdField As System.Guid
        
        ''' <summary>
        ''' Propagate is False until assigned and is always written; no rule here ties its value to
        ''' whether Activity, TemplateId or OwnershipOptions are set.
        ''' </summary>
        Private propagateField As Boolean
        
        Private activityField As BusinessEntity
        
        ''' <summary>
        ''' TemplateId is a Guid and so is always emitted, whether or not the caller assigned one.
        ''' </summary>
        Private templateIdField As System.Guid
        
        Private ownershipOptionsField As PropagationOwnershipOptions
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property CampaignActivityId() As System.Guid
            Get
                Return Me.campaignActivityIdField
            End Get
            Set
                Me.campaignActivityIdField = value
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
        
        ''' <summary>
        ''' Activity accepts any BusinessEntity instance; this class does not check it against
        ''' CampaignActivityId.
        ''' </summary>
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
        
        ''' <summary>
        ''' OwnershipOptions is last in element order; the setter stores the value as given without
        ''' consulting Propagate.
        ''' </summary>
        Public Property OwnershipOptions() As PropagationOwnershipOptions
            Get
                Return Me.ownershipOptionsField
            End Get
            Set
                Me.ownershipOptionsField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExecuteByIdUserQueryRequest
        Inherits Request
        
        ''' <summary>
        ''' ExecuteByIdUserQueryRequest and ExecuteByIdSavedQueryRequest each hold one EntityId
        ''' Guid; only the XML type name separates them.
        ''' </summary>
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ExecuteByIdSavedQueryRequest
        Inherits Request
        
        ''' <summary>
        ''' Shape identical to ExecuteByIdUserQueryRequest; the class chosen, not any field value,
        ''' decides which type name is sent.
        ''' </summary>
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class DetachFromQueueEmailRequest
        Inherits Request
        
        ''' <summary>
        ''' EmailId precedes QueueId; both Guids are always written.
        ''' </summary>
        Private emailIdField As System.Guid
        
        Private queueIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property EmailId() As System.Guid
            Get
                Return Me.emailIdField
            End Get
            Set
                Me.emailIdField = value
            End Set
        End Property
        
        Public Property QueueId() As System.Guid
            Get
                Return Me.queueIdField
            End Get
            Set
                Me.queueIdField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.SerializableAttribute()>  _
    Partial Public Class DeliverPromoteEmailRequest
        Inherits Request
        
        ''' <summary>
        ''' DeliverPromoteEmailRequest writes eleven members in declaration order: EmailId,
        ''' MessageId, Subject, From, To, Cc, Bcc, SubmittedBy, Importance, Body, Attachments.
        ''' EmailId, a Guid, is always present, while each String member left as Nothing is omitted.
        ''' </summary>
        Private emailIdField As System.Guid
        
        Private messageIdField As String
        
        Private subjectField As String
        
        Private fromField As String
        
        ''' <summary>
        ''' To, Cc and Bcc each hold one String; this class does not split, count or validate
        ''' recipients, so whatever list format the caller uses is sent as is.
        ''' </summary>
        Private toField As String
        
        Private ccField As String
        
        Private bccField As String
        
        Private submittedByField As String
        
        ''' <summary>
        ''' Importance is free text rather than a numeric or enumerated value, and no allowed values
        ''' are checked here.
        ''' </summary>
        Private importanceField As String
        
        ''' <summary>
        ''' Body is escaped like any other string, so markup in a message body is written as text;
        ''' for example, &lt;b&gt; becomes &amp;lt;b&amp;gt;.
        ''' </summary>
        Private bodyField As String
        
        ''' <summary>
        ''' Attachments is typed as BusinessEntityCollection and stored as assigned; the class
        ''' neither creates nor fills it.
        ''' </summary>
        Private attachmentsField As BusinessEntityCollection
        
        ''' <summary>
        ''' All String members start as Nothing, so a freshly built DeliverPromoteEmailRequest
        ''' serializes no String elements until they are assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Property EmailId() As System.Guid
            Get
                Return Me.emailIdField
            End Get
            Set
                Me.emailIdField = value
            End Set
        End Property
        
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
        ''' To is bracketed because it is a Visual Basic keyword; the XML element is named To,
        ''' without brackets.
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
    
End Namespace

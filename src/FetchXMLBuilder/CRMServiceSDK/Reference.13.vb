' Defines the XML-serializable message classes a web service client uses: response types derived
' from Response that carry an operation's returned values, three MustInherit target hierarchies
' (TargetMerge, TargetQueued, TargetQuantify), and a Moniker that pairs an Id with a Name. None of
' these classes holds logic. Each public read/write property stores into and returns its own
' private field, and XmlSerializer maps those properties to child elements in the namespace given
' by the class's XmlType attribute. The XmlInclude lists on the abstract bases let the serializer
' pick a concrete subclass from an element's xsi:type when only the base type is declared. Every
' class keeps a public parameterless constructor, which the serializer calls before it assigns any
' properties.
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' GeneratedCode marks the type as tool-produced, Serializable allows runtime serialization,
    ''' DebuggerStepThrough makes the debugger step over its members, DesignerCategory("code") keeps
    ''' the IDE from opening it in a visual designer, and XmlType sets the XML namespace of its
    ''' schema type. Every class in this namespace repeats the same block, so a namespace change has
    ''' to be made on each class to keep them consistent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertProductToKitResponse
        Inherits Response
        
        ''' <summary>
        ''' DebuggerNonUserCode marks the constructor as non-user code, so debugging with Just My
        ''' Code skips it; XmlSerializer needs this public parameterless constructor to create the
        ''' object before it fills properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Runs the Response base constructor; this class declares no fields, so its serialized
            ' form contains only whatever members Response itself defines.
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no members of its own; as a separate Response subclass, a caller can still
    ''' recognise this reply with a TypeOf ... Is test rather than by inspecting content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CompoundUpdateResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds a single Guid to the Response shape. After deserialization the value comes from the Id
    ''' child element; if that element is absent, the field keeps the Guid type's default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CompoundCreateResponse
        Inherits Response
        
        ''' <summary>
        ''' Private backing store; XmlSerializer ignores private fields and reaches this value only
        ''' through the public Id property.
        ''' </summary>
        Private idField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Serialized as an element named Id; the setter stores any Guid unchecked, so a caller can
        ''' overwrite the deserialized value.
        ''' </summary>
        Public Property Id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass; the serializer writes or reads only the base Response content
    ''' for it, and the class exists as a distinct type to tag which reply was received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CloseQuoteResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass like CloseQuoteResponse; the two are interchangeable in shape
    ''' and differ only in type name and XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CloseIncidentResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns one BusinessEntity object. The property is a reference type, so it is Nothing until
    ''' set or deserialized, and XmlSerializer leaves out the element entirely while it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CloneContractResponse
        Inherits Response
        
        ''' <summary>
        ''' Starts as Nothing; readers of BusinessEntity must handle that case, because an XML reply
        ''' lacking the element never assigns it.
        ''' </summary>
        Private businessEntityField As BusinessEntity
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The property shares its name with its type, which VB allows. The element is named
        ''' BusinessEntity, and the value is whatever instance the serializer built for it.
        ''' </summary>
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                ' Stores the reference as given, so the response and whoever assigned it share the
                ' same BusinessEntity instance.
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a Boolean decision plus an Integer code. The code is kept as a raw number with no
    ''' enumeration or range check in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CheckPromoteEmailResponse
        Inherits Response
        
        ''' <summary>
        ''' Boolean default is False, so a reply missing the ShouldPromote element reads the same as
        ''' an explicit False.
        ''' </summary>
        Private shouldPromoteField As Boolean
        
        ''' <summary>
        ''' Integer default is 0; a missing ReasonCode element and a transmitted 0 cannot be told
        ''' apart after deserialization.
        ''' </summary>
        Private reasonCodeField As Integer
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Serialized as the ShouldPromote element with xsd boolean text, for example "true" or
        ''' "false".
        ''' </summary>
        Public Property ShouldPromote() As Boolean
            Get
                Return Me.shouldPromoteField
            End Get
            Set
                Me.shouldPromoteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer is accepted, including negatives; interpreting the number is left to
        ''' callers.
        ''' </summary>
        Public Property ReasonCode() As Integer
            Get
                Return Me.reasonCodeField
            End Get
            Set
                ' No validation or side effect on assignment; the value is simply kept for the
                ' serializer and callers.
                Me.reasonCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as CheckPromoteEmailResponse, a Boolean plus an Integer ReasonCode, but the
    ''' Boolean is named ShouldDeliver, so the two types serialize to different element names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CheckIncomingEmailResponse
        Inherits Response
        
        ''' <summary>
        ''' Defaults to False; an absent ShouldDeliver element therefore yields False.
        ''' </summary>
        Private shouldDeliverField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 like its counterpart in CheckPromoteEmailResponse; the two ReasonCode
        ''' fields are independent and unrelated in code.
        ''' </summary>
        Private reasonCodeField As Integer
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Plain pass-through; ShouldDeliver and ReasonCode are never checked against each other,
        ''' so any combination can be stored.
        ''' </summary>
        Public Property ShouldDeliver() As Boolean
            Get
                Return Me.shouldDeliverField
            End Get
            Set
                Me.shouldDeliverField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the raw integer from the ReasonCode element; no mapping to named values happens
        ''' here.
        ''' </summary>
        Public Property ReasonCode() As Integer
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' No members beyond Response; the type name alone distinguishes this reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CancelSalesOrderResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns its single value as text in a property literally named String, not as a numeric
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CalculateActualValueOpportunityResponse
        Inherits Response
        
        ''' <summary>
        ''' Nothing until assigned; a Nothing value produces no element on serialization.
        ''' </summary>
        Private stringField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The square brackets escape the name so the property can be called String; XmlSerializer
        ''' uses the unescaped name, so the element is named String. A caller needing a number must
        ''' parse this text itself, for example "1500.00" would have to be converted explicitly.
        ''' </summary>
        Public Property [String]() As String
            Get
                Return Me.stringField
            End Get
            Set
                ' Stores the string unchanged; empty text and Nothing are both kept as given, and
                ' only Nothing is omitted from the XML.
                Me.stringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single ValidationResult object as the reply's payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class BookResponse
        Inherits Response
        
        ''' <summary>
        ''' Reference-typed field that stays Nothing unless the reply contained a ValidationResult
        ''' element.
        ''' </summary>
        Private validationResultField As ValidationResult
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Property and type share a name; the element is written only when the value is not
        ''' Nothing.
        ''' </summary>
        Public Property ValidationResult() As ValidationResult
            Get
                Return Me.validationResultField
            End Get
            Set
                Me.validationResultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass; serializing it writes nothing beyond the base Response
    ''' content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AssignUserRolesRoleResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass; it adds no data to the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AssignResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass, structurally identical to AddProductToKitResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddSubstituteProductResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass; adding a property here would add a matching child element to
    ''' its XML form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddProductToKitResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass with only the base constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddPrivilegesRoleResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass; callers identify it only by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddMembersTeamResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns one Guid in a property named Id, the same shape as CompoundCreateResponse but a
    ''' different XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddMemberListResponse
        Inherits Response
        
        ''' <summary>
        ''' Backing field for Id; it keeps the Guid default until set.
        ''' </summary>
        Private idField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Read/write so XmlSerializer can assign it during deserialization; a get-only property
        ''' would be skipped.
        ''' </summary>
        Public Property Id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns one Guid, exposed as CampaignItemId rather than Id, so its XML element carries that
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddItemCampaignResponse
        Inherits Response
        
        ''' <summary>
        ''' Holds the Guid read from the CampaignItemId element, or the default if that element was
        ''' absent.
        ''' </summary>
        Private campaignItemIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Pass-through property; renaming it would change the expected XML element name and break
        ''' reading existing replies.
        ''' </summary>
        Public Property CampaignItemId() As System.Guid
            Get
                Return Me.campaignItemIdField
            End Get
            Set
                Me.campaignItemIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-Guid shape as AddItemCampaignResponse, with the element named
    ''' CampaignActivityItemId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddItemCampaignActivityResponse
        Inherits Response
        
        ''' <summary>
        ''' Backing field; it keeps the default Guid until assigned.
        ''' </summary>
        Private campaignActivityItemIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Serialized under its own property name; no check ties it to any other identifier.
        ''' </summary>
        Public Property CampaignActivityItemId() As System.Guid
            Get
                Return Me.campaignActivityItemIdField
            End Get
            Set
                Me.campaignActivityItemIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Member-less Response subclass; it carries no returned values of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class AddDeploymentLicensesResponse
        Inherits Response
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' MustInherit base whose XmlInclude list names four subclasses. A TargetMergeContact held in a
    ''' TargetMerge-typed member is written with xsi:type="TargetMergeContact", and reading that
    ''' attribute makes the serializer construct a TargetMergeContact. A new subclass must be added
    ''' to this list, or serialization throws InvalidOperationException because the type was not
    ''' expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeAccount))>  _
    Public MustInherit Class TargetMerge
        
        ''' <summary>
        ''' Public, but MustInherit prevents New TargetMerge(); only subclass constructors reach it,
        ''' through MyBase.New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base here is Object, since TargetMerge declares no Inherits clause and holds no
            ' state of its own.
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifies its target by EntityId alone. It has the same single property as
    ''' TargetMergeContact and TargetMergeAccount, so only the concrete type, carried as xsi:type,
    ''' distinguishes them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeLead
        Inherits TargetMerge
        
        ''' <summary>
        ''' Default Guid until set; the class never checks it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Serialized as an EntityId element beneath the element typed as TargetMergeLead.
        ''' </summary>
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
    ''' The one TargetMerge subclass that also carries a name, pairing a free-form EntityName string
    ''' with EntityId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeDynamic
        Inherits TargetMerge
        
        ''' <summary>
        ''' Nothing until set; a Nothing name is omitted from the XML, and an empty string is
        ''' written as an empty element.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' Independent of entityNameField; nothing checks that the Guid and the name belong
        ''' together.
        ''' </summary>
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts any string, including Nothing or an empty one, without validation.
        ''' </summary>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Guid pass-through as the other TargetMerge subclasses; element order in the XML
        ''' follows the declaration order, EntityName then EntityId.
        ''' </summary>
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
    ''' Single-Guid TargetMerge subclass; its XML type name is what selects it on deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeContact
        Inherits TargetMerge
        
        ''' <summary>
        ''' Backing field for EntityId with the default Guid until assigned.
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
    
    ''' <summary>
    ''' Single-Guid TargetMerge subclass, like TargetMergeLead and TargetMergeContact.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetMergeAccount
        Inherits TargetMerge
        
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Plain pass-through; setting it has no side effects.
        ''' </summary>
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
    ''' MustInherit base with eleven XmlInclude entries; only those listed types can be serialized
    ''' or deserialized where TargetQueued is the declared type, each selected by its xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedPhoneCall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedFax))>  _
    Public MustInherit Class TargetQueued
        
        ''' <summary>
        ''' Reachable only through subclass constructors, because the class is MustInherit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' TargetQueued subclass holding just EntityId; the concrete type name carries the rest of the
    ''' meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedTask
        Inherits TargetQueued
        
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Element EntityId; an unassigned value serializes as the Guid default.
        ''' </summary>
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
    ''' Same single-Guid shape as TargetQueuedTask, distinguished only by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedServiceAppointment
        Inherits TargetQueued
        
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
    
    ''' <summary>
    ''' Single-Guid TargetQueued subclass; it is listed in the base's XmlInclude set, so it
    ''' deserializes from xsi:type="TargetQueuedIncident".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedIncident
        Inherits TargetQueued
        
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
    
    ''' <summary>
    ''' TargetQueued subclass that pairs an EntityName string with EntityId, unlike its single-Guid
    ''' siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedDynamic
        Inherits TargetQueued
        
        ''' <summary>
        ''' Nothing until set, and omitted from the XML while Nothing.
        ''' </summary>
        Private entityNameField As String
        
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No check on the name's content; an empty string is stored and serialized as an empty
        ''' element.
        ''' </summary>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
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
    ''' Single-Guid TargetQueued subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedCampaignResponse
        Inherits TargetQueued
        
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
    
    ''' <summary>
    ''' Single-Guid TargetQueued subclass, identical in members to TargetQueuedTask.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQueuedAppointment
        Inherits TargetQueued
        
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
    
    ''' <summary>
    ''' MustInherit base with five XmlInclude entries, following the same xsi:type dispatch as
    ''' TargetMerge and TargetQueued.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifySalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyInvoice))>  _
    Public MustInherit Class TargetQuantify
        
        ''' <summary>
        ''' Callable only from subclasses through MyBase.New, because the class is MustInherit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-Guid TargetQuantify subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifySalesOrder
        Inherits TargetQuantify
        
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
    
    ''' <summary>
    ''' Single-Guid TargetQuantify subclass, the same shape as TargetQuantifySalesOrder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyQuote
        Inherits TargetQuantify
        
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
    
    ''' <summary>
    ''' Single-Guid TargetQuantify subclass.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyOpportunity
        Inherits TargetQuantify
        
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
    
    ''' <summary>
    ''' TargetQuantify subclass that carries EntityName alongside EntityId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetQuantifyDynamic
        Inherits TargetQuantify
        
        ''' <summary>
        ''' Nothing until set; no check links it to entityIdField.
        ''' </summary>
        Private entityNameField As String
        
        Private entityIdField As System.Guid
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Pass-through string property; an empty value and Nothing are stored as given.
        ''' </summary>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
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
    ''' Unlike every other class here, XmlType places Moniker in the CoreTypes namespace, and it has
    ''' no Inherits clause; it pairs a Guid Id with a string Name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Public Class Moniker
        
        ''' <summary>
        ''' Default Guid until assigned or read from an Id element.
        ''' </summary>
        Private idField As System.Guid
        
        ''' <summary>
        ''' Nothing until set, and then omitted from the serialized XML.
        ''' </summary>
        Private nameField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Serialized as element Id in the CoreTypes namespace, so an Id element from another
        ''' namespace will not bind here.
        ''' </summary>
        Public Property Id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No validation; Name and Id are stored independently, and nothing checks that they agree.
        ''' </summary>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
End Namespace

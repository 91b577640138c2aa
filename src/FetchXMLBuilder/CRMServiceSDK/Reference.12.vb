' Holds the typed reply objects for a set of web service operations, so that XmlSerializer can
' turn SOAP response bodies into .NET objects and back. Each class derives from Response and
' either adds nothing or wraps one result value in a public read/write property backed by a
' private field. XmlSerializer works only through those public properties. It maps each property
' name to a child element, and each class name, through XmlTypeAttribute, to an XML type in the
' one namespace that every class here shares. No state is shared and no call order is needed: an
' object is filled by setting its properties, during deserialization or by hand, and then read.
' Because the class and property names are the wire contract, renaming either changes the XML the
' type reads and writes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' Adds no members, so an instance carries only what Response itself defines. The class name is
    ''' the XML type name that XmlTypeAttribute puts in the service namespace, so its spelling must
    ''' stay as it is. Every class in this file has the same attribute list. SerializableAttribute
    ''' allows runtime serialization of the fields. DebuggerStepThroughAttribute makes the debugger
    ''' step over the accessors. DesignerCategoryAttribute("code") keeps the designer from opening
    ''' the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveDeploymentLicenseResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' An empty reply type with no property to inspect, so code that receives it can only check its
    ''' type or what Response holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataAnnotationResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Carries one flat list of TimeInfo items in a single array property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryScheduleResponse
        Inherits Response
        
        ''' <summary>
        ''' Private backing store, which XmlSerializer ignores in favour of TimeInfos. Runtime
        ''' serialization enabled by SerializableAttribute stores fields, so renaming this field
        ''' changes that format while leaving the XML unchanged.
        ''' </summary>
        Private timeInfosField() As TimeInfo
        
        ''' <summary>
        ''' Serialized as a wrapper element named TimeInfos with one child per item, each named
        ''' after the TimeInfo type by default. If the element is absent, the property stays
        ''' Nothing. If it is present but empty, it becomes a zero-length array, so callers should
        ''' allow for both before indexing.
        ''' </summary>
        Public Property TimeInfos() As TimeInfo()
            Get
                ' Returns the stored array reference itself, so changes a caller makes to its
                ' elements show through this object.
                Return Me.timeInfosField
            End Get
            Set
                ' Keeps the caller's array reference as given, including Nothing, with no copying
                ' or checks.
                Me.timeInfosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a list of TimeInfo lists as a jagged array, so each inner list can have a different
    ''' length from the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryMultipleSchedulesResponse
        Inherits Response
        
        ''' <summary>
        ''' The outer index picks an inner list and the inner index picks a TimeInfo. For example,
        ''' timeInfosField(1)(0) is the first item of the second list, and either level may be
        ''' Nothing.
        ''' </summary>
        Private timeInfosField()() As TimeInfo
        
        ''' <summary>
        ''' The two attributes name the elements at each depth. At nesting level 0 each inner array
        ''' is written as ArrayOfTimeInfo. NestingLevel 1, given no name, leaves the items under
        ''' their default name TimeInfo. So a value shaped {{a, b}, {c}} becomes a TimeInfos element
        ''' holding two ArrayOfTimeInfo elements, with two and one TimeInfo children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ArrayOfTimeInfo"),  _
         System.Xml.Serialization.XmlArrayItemAttribute(NestingLevel:=1)>  _
        Public Property TimeInfos() As TimeInfo()()
            Get
                ' Returns the outer array reference, and the inner arrays it holds are the same
                ' objects, not copies.
                Return Me.timeInfosField
            End Get
            Set
                ' Stores the outer reference as given and does not check the inner arrays for
                ' Nothing.
                Me.timeInfosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply type. The class name is written and matched as the XML type name, so keep it
    ''' unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class PublishXmlResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' An empty reply type whose only contract is its XML type name, taken from the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class PublishAllXmlResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Adds nothing to Response, and the class name fixes the XML type name it maps to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class MergeResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' The class name is used verbatim as the XML type name, so any change to its spelling changes
    ''' the XML it maps to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class MakeUnvailableToOrganizationTemplateResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Empty counterpart of the class above, likewise identified only by its class name in XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class MakeAvailableToOrganizationTemplateResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Adds no data. Code receiving it can only rely on the type and on what Response holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class LoseOpportunityResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' An empty reply type, named for the XML type it maps to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class LockSalesOrderPricingResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' An empty reply type with the same shape as LockSalesOrderPricingResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class LockInvoicePricingResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Wraps a single Boolean flag, written as an IsInstalled element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class IsBackOfficeInstalledResponse
        Inherits Response
        
        ''' <summary>
        ''' Boolean is a value type and cannot be Nothing. A reply with no IsInstalled element
        ''' therefore leaves this False, which cannot be told apart from an explicit false.
        ''' </summary>
        Private isInstalledField As Boolean
        
        ''' <summary>
        ''' The element name comes from the property name, and XML names are case-sensitive, so the
        ''' casing here must match the reply.
        ''' </summary>
        Public Property IsInstalled() As Boolean
            Get
                Return Me.isInstalledField
            End Get
            Set
                Me.isInstalledField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns one object through an element named Entity, the property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class InstantiateTemplateResponse
        Inherits Response
        
        ''' <summary>
        ''' Private backing store. It is Nothing until set or filled from an Entity element.
        ''' </summary>
        Private entityField As BusinessEntity
        
        ''' <summary>
        ''' Typed as BusinessEntity. If the reply has no Entity element, this stays Nothing, so
        ''' check it before use.
        ''' </summary>
        Public Property Entity() As BusinessEntity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as InstantiateTemplateResponse: one BusinessEntity under an Entity element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class InitializeFromResponse
        Inherits Response
        
        Private entityField As BusinessEntity
        
        ''' <summary>
        ''' Stays Nothing when the reply lacks an Entity element. The setter stores the reference
        ''' without copying it.
        ''' </summary>
        Public Property Entity() As BusinessEntity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply type, identified only by its class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ImportXmlResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' An empty reply type paired with ImportXmlResponse and shaped the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ImportAllXmlResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Adds no members to Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class HandleResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' An empty reply type with no result value to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GrantAccessResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Wraps a single string written as a TrackingToken element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GetTrackingTokenEmailResponse
        Inherits Response
        
        Private trackingTokenField As String
        
        ''' <summary>
        ''' A missing TrackingToken element leaves Nothing, while an empty element gives an empty
        ''' string, so callers should test for both.
        ''' </summary>
        Public Property TrackingToken() As String
            Get
                Return Me.trackingTokenField
            End Get
            Set
                Me.trackingTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply type. The class name alone ties it to its XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GetQuoteProductsFromOpportunityResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Wraps one whole number, whatever the class name suggests about decimals.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GetQuantityDecimalResponse
        Inherits Response
        
        Private quantityField As Integer
        
        ''' <summary>
        ''' Declared Integer, so the XML text must be a whole number within the 32-bit range. Text
        ''' such as 2.5 fails to parse during deserialization rather than being rounded, and a
        ''' missing element leaves 0.
        ''' </summary>
        Public Property Quantity() As Integer
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns one object in an element named BusinessEntity, after the property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GenerateSalesOrderFromOpportunityResponse
        Inherits Response
        
        Private businessEntityField As BusinessEntity
        
        ''' <summary>
        ''' The property has the same name as its type. Inside the declaration, the As clause still
        ''' resolves to the type, and outside it callers reach the value as response.BusinessEntity.
        ''' </summary>
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as GenerateSalesOrderFromOpportunityResponse: one BusinessEntity element, Nothing
    ''' if absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GenerateQuoteFromOpportunityResponse
        Inherits Response
        
        Private businessEntityField As BusinessEntity
        
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single BusinessEntity property as the two classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class GenerateInvoiceFromOpportunityResponse
        Inherits Response
        
        Private businessEntityField As BusinessEntity
        
        Public Property BusinessEntity() As BusinessEntity
            Get
                ' Returns the stored reference, so changes made through it affect this response's
                ' object.
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply type with no members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class FulfillSalesOrderResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Wraps one Boolean in a lowercase result element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class FindParentResourceGroupResponse
        Inherits Response
        
        Private resultField As Boolean
        
        ''' <summary>
        ''' The lowercase name becomes the lowercase element name. Because XML is case-sensitive,
        ''' renaming it Result would stop the value being read, and it would stay False.
        ''' </summary>
        Public Property result() As Boolean
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one QueryExpression object graph under a Query element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class FetchXmlToQueryExpressionResponse
        Inherits Response
        
        Private queryField As QueryExpression
        
        ''' <summary>
        ''' Stays Nothing if the reply has no Query element. Any nested objects are built by the
        ''' serializer from the child elements.
        ''' </summary>
        Public Property Query() As QueryExpression
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries XML text as a plain string, not as parsed nodes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExportXmlResponse
        Inherits Response
        
        Private exportXmlField As String
        
        ''' <summary>
        ''' When writing, the serializer escapes markup characters, and when reading it unescapes
        ''' them. The property therefore holds the raw document text, which the caller must parse,
        ''' and Nothing if the element is missing.
        ''' </summary>
        Public Property ExportXml() As String
            Get
                Return Me.exportXmlField
            End Get
            Set
                Me.exportXmlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single ExportXml string property as ExportXmlResponse, under its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExportAllXmlResponse
        Inherits Response
        
        Private exportXmlField As String
        
        Public Property ExportXml() As String
            Get
                Return Me.exportXmlField
            End Get
            Set
                Me.exportXmlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns one flat TimeInfo array under a lowercase result element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExpandCalendarResponse
        Inherits Response
        
        Private resultField() As TimeInfo
        
        ''' <summary>
        ''' The lowercase property name is the element name. An absent element leaves Nothing, and
        ''' an empty one gives a zero-length array.
        ''' </summary>
        Public Property result() As TimeInfo()
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one Guid identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExecuteWFProcessResponse
        Inherits Response
        
        Private wFProcessInstanceIdField As System.Guid
        
        ''' <summary>
        ''' Guid is a value type, so an absent element leaves the default Guid rather than Nothing.
        ''' Callers cannot tell a missing value from a default one by this property alone.
        ''' </summary>
        Public Property WFProcessInstanceId() As System.Guid
            Get
                Return Me.wFProcessInstanceIdField
            End Get
            Set
                Me.wFProcessInstanceIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the result of a fetch as one string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExecuteFetchResponse
        Inherits Response
        
        Private fetchXmlResultField As String
        
        ''' <summary>
        ''' The result arrives as escaped text inside the element and is stored unparsed. The caller
        ''' loads it as XML to read its records, and it is Nothing if the element is missing.
        ''' </summary>
        Public Property FetchXmlResult() As String
            Get
                Return Me.fetchXmlResultField
            End Get
            Set
                Me.fetchXmlResultField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one Guid written as a BulkOperationId element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExecuteCampaignActivityResponse
        Inherits Response
        
        Private bulkOperationIdField As System.Guid
        
        ''' <summary>
        ''' A value-type Guid, so a missing element leaves the default value instead of failing.
        ''' </summary>
        Public Property BulkOperationId() As System.Guid
            Get
                Return Me.bulkOperationIdField
            End Get
            Set
                Me.bulkOperationIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one string in an element named String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExecuteByIdUserQueryResponse
        Inherits Response
        
        Private stringField As String
        
        ''' <summary>
        ''' The brackets escape the String keyword so it can serve as a property name. The element
        ''' is String, and callers can still write response.String after the dot without brackets.
        ''' </summary>
        Public Property [String]() As String
            Get
                Return Me.stringField
            End Get
            Set
                Me.stringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single String property as ExecuteByIdUserQueryResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ExecuteByIdSavedQueryResponse
        Inherits Response
        
        Private stringField As String
        
        ''' <summary>
        ''' Bracketed for the same keyword reason. A missing element leaves Nothing, and an empty
        ''' one gives an empty string.
        ''' </summary>
        Public Property [String]() As String
            Get
                Return Me.stringField
            End Get
            Set
                Me.stringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An empty reply type, so code receiving it has no result value to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class DetachFromQueueEmailResponse
        Inherits Response
    End Class
    
    ''' <summary>
    ''' Wraps the Guid of one email in an EmailId element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")> _
    Public Class DeliverPromoteEmailResponse
        Inherits Response
        
        Private emailIdField As System.Guid
        
        ''' <summary>
        ''' A value-type Guid that keeps its default if the element is absent.
        ''' </summary>
        Public Property EmailId() As System.Guid
            Get
                Return Me.emailIdField
            End Get
            Set
                Me.emailIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single EmailId Guid property as DeliverPromoteEmailResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DeliverIncomingEmailResponse
        Inherits Response
        
        Private emailIdField As System.Guid
        
        Public Property EmailId() As System.Guid
            Get
                Return Me.emailIdField
            End Get
            Set
                Me.emailIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one Guid in a lowercase id element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CreateUoMScheduleResponse
        Inherits Response
        
        Private idField As System.Guid
        
        ''' <summary>
        ''' The element name is the lowercase property name, and casing must match the reply for the
        ''' value to be read. Otherwise it keeps the default Guid.
        ''' </summary>
        Public Property id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same lowercase id Guid property as CreateUoMScheduleResponse, under its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CreateResponse
        Inherits Response
        
        Private idField As System.Guid
        
        Public Property id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one Guid in a BulkOperationId element, like ExecuteCampaignActivityResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CreateActivitiesListResponse
        Inherits Response
        
        Private bulkOperationIdField As System.Guid
        
        Public Property BulkOperationId() As System.Guid
            Get
                Return Me.bulkOperationIdField
            End Get
            Set
                Me.bulkOperationIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns one object under a BusinessEntity element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertSalesOrderToInvoiceResponse
        Inherits Response
        
        Private businessEntityField As BusinessEntity
        
        ''' <summary>
        ''' Stays Nothing if the element is absent. The setter stores the reference without copying
        ''' it.
        ''' </summary>
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single BusinessEntity property as ConvertSalesOrderToInvoiceResponse, under its own XML
    ''' type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ConvertQuoteToSalesOrderResponse
        Inherits Response
        
        Private businessEntityField As BusinessEntity
        
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
End Namespace

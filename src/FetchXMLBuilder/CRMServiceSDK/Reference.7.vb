' Wraps single entity records as update targets for XML web-service messages. Each class here
' derives from TargetUpdate and adds exactly one read/write property that holds the record to be
' updated. A caller creates the wrapper that matches the record's type, assigns the record to its
' property, and passes the wrapper wherever a TargetUpdate is expected. XmlSerializer then writes
' the derived type under the namespace in its XmlType attribute, with the property as a child
' element. The classes share no state, and the only ordering rule is that the property must be set
' before the object is serialized.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the wrapper, and DebuggerStepThrough makes the
    ''' debugger skip over the trivial accessors. DesignerCategory("code") makes Visual Studio open
    ''' the file in code view instead of a designer. XmlType sets no TypeName, so the XML type name
    ''' is the class name itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetUpdateSystemUser
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Backing field for SystemUser. It starts as Nothing, and while it stays Nothing
        ''' XmlSerializer leaves the SystemUser element out of the output. VB ignores case, so the
        ''' type systemuser and the property SystemUser share a name; the As clause still resolves
        ''' to the type because only types are looked up there.
        ''' </summary>
        Private systemUserField As systemuser
        
        '''<remarks/>
        Public Property SystemUser() As systemuser
            Get
                ' Returns the stored reference exactly as it was set. Nothing is created lazily,
                ' so a read before any assignment yields Nothing.
                Return Me.systemUserField
            End Get
            Set
                ' Stores the value with no validation and no change notification. Nothing is
                ' accepted, and each new assignment replaces the previous record.
                Me.systemUserField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same one-property pattern for subject records. The attributes are listed in a
    ''' different order than on TargetUpdateSystemUser, which has no effect because attribute order
    ''' carries no meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSubject
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Private, so XmlSerializer ignores it and writes only the public Subject property.
        ''' </summary>
        Private subjectField As subject
        
        '''<remarks/>
        Public Property Subject() As subject
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one site record. There is no XmlElement attribute, so the child element is named after
    ''' the property, "Site". Renaming the property therefore changes the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetUpdateSite
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Stays Nothing until Site is assigned, and a Nothing value drops the element from the
        ''' serialized message.
        ''' </summary>
        Private siteField As site
        
        '''<remarks/>
        Public Property Site() As site
            Get
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a serviceappointment record. When an instance is serialized through a member typed
    ''' as TargetUpdate, XmlSerializer marks it with an xsi:type naming this class. Renaming the
    ''' class changes that marker unless an explicit TypeName is added to XmlType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateServiceAppointment
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Single slot, so one wrapper can target only one service appointment; updating several
        ''' needs one instance each.
        ''' </summary>
        Private serviceAppointmentField As serviceappointment
        
        '''<remarks/>
        Public Property ServiceAppointment() As serviceappointment
            Get
                Return Me.serviceAppointmentField
            End Get
            Set
                Me.serviceAppointmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a service record. The class declares no constructor, so VB supplies a public
    ''' parameterless one, which XmlSerializer needs to create the object during deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateService
        Inherits TargetUpdate
        
        Private serviceField As service
        
        '''<remarks/>
        Public Property Service() As service
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a semiannualfiscalcalendar record and is independent of
    ''' TargetUpdateQuarterlyFiscalCalendar; neither wrapper can carry the other's calendar type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSemiAnnualFiscalCalendar
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Typed as semiannualfiscalcalendar, so only that type, or a type derived from it, can be
        ''' assigned here.
        ''' </summary>
        Private semiAnnualFiscalCalendarField As semiannualfiscalcalendar
        
        '''<remarks/>
        Public Property SemiAnnualFiscalCalendar() As semiannualfiscalcalendar
            Get
                Return Me.semiAnnualFiscalCalendarField
            End Get
            Set
                Me.semiAnnualFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a savedquery record. XmlSerializer only writes public properties that have both Get
    ''' and Set, so making SavedQuery ReadOnly would silently remove it from the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSavedQuery
        Inherits TargetUpdate
        
        Private savedQueryField As savedquery
        
        '''<remarks/>
        Public Property SavedQuery() As savedquery
            Get
                Return Me.savedQueryField
            End Get
            Set
                Me.savedQueryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one salesorderdetail record. Serializable makes binary serialization store the private
    ''' field under its name, salesOrderDetailField, so renaming the field breaks reading previously
    ''' stored binary data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesOrderDetail
        Inherits TargetUpdate
        
        Private salesOrderDetailField As salesorderdetail
        
        '''<remarks/>
        Public Property SalesOrderDetail() As salesorderdetail
            Get
                Return Me.salesOrderDetailField
            End Get
            Set
                Me.salesOrderDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a salesorder record. It does not reference TargetUpdateSalesOrderDetail, so an order
    ''' and its detail lines must be sent as separate wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesOrder
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Defaults to Nothing; setting SalesOrder before serialization is what puts the order into
        ''' the message.
        ''' </summary>
        Private salesOrderField As salesorder
        
        '''<remarks/>
        Public Property SalesOrder() As salesorder
            Get
                Return Me.salesOrderField
            End Get
            Set
                Me.salesOrderField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a salesliteratureitem record, parallel to TargetUpdateSalesLiterature for the parent
    ''' literature record; the two wrappers hold unrelated fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesLiteratureItem
        Inherits TargetUpdate
        
        Private salesLiteratureItemField As salesliteratureitem
        
        '''<remarks/>
        Public Property SalesLiteratureItem() As salesliteratureitem
            Get
                Return Me.salesLiteratureItemField
            End Get
            Set
                Me.salesLiteratureItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a salesliterature record. The class is not NotInheritable, so a subclass could add
    ''' public read/write properties, and XmlSerializer would write those as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateSalesLiterature
        Inherits TargetUpdate
        
        Private salesLiteratureField As salesliterature
        
        '''<remarks/>
        Public Property SalesLiterature() As salesliterature
            Get
                Return Me.salesLiteratureField
            End Get
            Set
                Me.salesLiteratureField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one role record. Equals and GetHashCode are not overridden, so two wrappers holding
    ''' the same role still compare as different objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateRole
        Inherits TargetUpdate
        
        ''' <summary>
        ''' The field name differs from the property only by its "Field" suffix and its leading
        ''' case, which keeps the binary-serialized name distinct from the XML element name.
        ''' </summary>
        Private roleField As role
        
        '''<remarks/>
        Public Property Role() As role
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a resourcespec record in the same pattern. The '''&lt;remarks/&gt; tags above the
    ''' property produce an empty remarks entry in generated documentation and carry no meaning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateResourceSpec
        Inherits TargetUpdate
        
        Private resourceSpecField As resourcespec
        
        '''<remarks/>
        Public Property ResourceSpec() As resourcespec
            Get
                Return Me.resourceSpecField
            End Get
            Set
                Me.resourceSpecField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a relationshiprolemap record. The element for RelationshipRoleMap takes the
    ''' namespace of the containing XmlType, so moving the class to another namespace value changes
    ''' every child element's qualified name too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateRelationshipRoleMap
        Inherits TargetUpdate
        
        Private relationshipRoleMapField As relationshiprolemap
        
        '''<remarks/>
        Public Property RelationshipRoleMap() As relationshiprolemap
            Get
                Return Me.relationshipRoleMapField
            End Get
            Set
                Me.relationshipRoleMapField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a relationshiprole record, separate from TargetUpdateRelationshipRoleMap, which holds
    ''' the mapping type instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateRelationshipRole
        Inherits TargetUpdate
        
        ''' <summary>
        ''' No locking guards the field, so concurrent threads that set and read RelationshipRole
        ''' get no ordering guarantees from this class.
        ''' </summary>
        Private relationshipRoleField As relationshiprole
        
        '''<remarks/>
        Public Property RelationshipRole() As relationshiprole
            Get
                Return Me.relationshipRoleField
            End Get
            Set
                Me.relationshipRoleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one quotedetail record, the line-level counterpart to TargetUpdateQuote; each line
    ''' needs its own wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQuoteDetail
        Inherits TargetUpdate
        
        Private quoteDetailField As quotedetail
        
        '''<remarks/>
        Public Property QuoteDetail() As quotedetail
            Get
                Return Me.quoteDetailField
            End Get
            Set
                Me.quoteDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a quoteclose record under the same rules: one record, set through the property,
    ''' omitted from the XML while Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQuoteClose
        Inherits TargetUpdate
        
        Private quoteCloseField As quoteclose
        
        '''<remarks/>
        Public Property QuoteClose() As quoteclose
            Get
                Return Me.quoteCloseField
            End Get
            Set
                Me.quoteCloseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a quote record. Because the class is marked Serializable, the quote type must also
    ''' be serializable for binary serialization of the wrapper to succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQuote
        Inherits TargetUpdate
        
        Private quoteField As quote
        
        '''<remarks/>
        Public Property Quote() As quote
            Get
                Return Me.quoteField
            End Get
            Set
                Me.quoteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one queue record; the property name Queue becomes the element name, and the class name
    ''' becomes the derived type name in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQueue
        Inherits TargetUpdate
        
        Private queueField As queue
        
        '''<remarks/>
        Public Property Queue() As queue
            Get
                Return Me.queueField
            End Get
            Set
                Me.queueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a quarterlyfiscalcalendar record, mirroring TargetUpdateSemiAnnualFiscalCalendar for
    ''' the other calendar period type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateQuarterlyFiscalCalendar
        Inherits TargetUpdate
        
        Private quarterlyFiscalCalendarField As quarterlyfiscalcalendar
        
        '''<remarks/>
        Public Property QuarterlyFiscalCalendar() As quarterlyfiscalcalendar
            Get
                Return Me.quarterlyFiscalCalendarField
            End Get
            Set
                Me.quarterlyFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a productpricelevel record. It is distinct from both TargetUpdateProduct and
    ''' TargetUpdatePriceLevel, so a record of this type fits only this wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateProductPriceLevel
        Inherits TargetUpdate
        
        Private productPriceLevelField As productpricelevel
        
        '''<remarks/>
        Public Property ProductPriceLevel() As productpricelevel
            Get
                Return Me.productPriceLevelField
            End Get
            Set
                Me.productPriceLevelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one product record with no extra behavior: the getter and setter only read and write
    ''' the private field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateProduct
        Inherits TargetUpdate
        
        Private productField As product
        
        '''<remarks/>
        Public Property Product() As product
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a pricelevel record. A wrapper left with PriceLevel as Nothing still serializes, but
    ''' the message then carries no price level element to update.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdatePriceLevel
        Inherits TargetUpdate
        
        Private priceLevelField As pricelevel
        
        '''<remarks/>
        Public Property PriceLevel() As pricelevel
            Get
                Return Me.priceLevelField
            End Get
            Set
                Me.priceLevelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a plugintype record in the same single-property form; the DebuggerStepThrough
    ''' attribute means stepping into PluginType passes straight over the accessor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdatePluginType
        Inherits TargetUpdate
        
        Private pluginTypeField As plugintype
        
        '''<remarks/>
        Public Property PluginType() As plugintype
            Get
                Return Me.pluginTypeField
            End Get
            Set
                Me.pluginTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one phonecall record. Assigning a new value replaces the previous reference, and
    ''' nothing here keeps the earlier record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdatePhoneCall
        Inherits TargetUpdate
        
        Private phoneCallField As phonecall
        
        '''<remarks/>
        Public Property PhoneCall() As phonecall
            Get
                Return Me.phoneCallField
            End Get
            Set
                Me.phoneCallField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an organization record. As with every wrapper here, the XmlType namespace and the
    ''' property name together decide how the service sees the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOrganization
        Inherits TargetUpdate
        
        Private organizationField As organization
        
        '''<remarks/>
        Public Property Organization() As organization
            Get
                Return Me.organizationField
            End Get
            Set
                Me.organizationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an orderclose record, separate from TargetUpdateSalesOrder, which wraps the order
    ''' itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOrderClose
        Inherits TargetUpdate
        
        Private orderCloseField As orderclose
        
        '''<remarks/>
        Public Property OrderClose() As orderclose
            Get
                Return Me.orderCloseField
            End Get
            Set
                Me.orderCloseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries an opportunityproduct record, the line-level companion to TargetUpdateOpportunity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOpportunityProduct
        Inherits TargetUpdate
        
        Private opportunityProductField As opportunityproduct
        
        '''<remarks/>
        Public Property OpportunityProduct() As opportunityproduct
            Get
                Return Me.opportunityProductField
            End Get
            Set
                Me.opportunityProductField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an opportunityclose record under the shared rules: it needs a parameterless
    ''' constructor for XmlSerializer, and a Nothing value is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOpportunityClose
        Inherits TargetUpdate
        
        Private opportunityCloseField As opportunityclose
        
        '''<remarks/>
        Public Property OpportunityClose() As opportunityclose
            Get
                Return Me.opportunityCloseField
            End Get
            Set
                Me.opportunityCloseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one opportunity record; products and closes for that opportunity go in their own
    ''' wrapper classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateOpportunity
        Inherits TargetUpdate
        
        Private opportunityField As opportunity
        
        '''<remarks/>
        Public Property Opportunity() As opportunity
            Get
                Return Me.opportunityField
            End Get
            Set
                Me.opportunityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_trials record. The property name New_Trials becomes the XML element name exactly
    ''' as written, so its spelling and casing must match what the service schema expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_Trials
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Typed as new_trials; the property and its type differ only in case, which VB treats as
        ''' the same identifier but resolves by context.
        ''' </summary>
        Private new_TrialsField As new_trials
        
        '''<remarks/>
        Public Property New_Trials() As new_trials
            Get
                Return Me.new_TrialsField
            End Get
            Set
                Me.new_TrialsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a new_timetrack record in the same one-property pattern as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_TimeTrack
        Inherits TargetUpdate
        
        Private new_TimeTrackField As new_timetrack
        
        '''<remarks/>
        Public Property New_TimeTrack() As new_timetrack
            Get
                Return Me.new_TimeTrackField
            End Get
            Set
                Me.new_TimeTrackField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_submitted record, which XmlSerializer emits as a New_Submitted child element
    ''' once it has been set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_Submitted
        Inherits TargetUpdate
        
        Private new_SubmittedField As new_submitted
        
        '''<remarks/>
        Public Property New_Submitted() As new_submitted
            Get
                Return Me.new_SubmittedField
            End Get
            Set
                Me.new_SubmittedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a new_sitecontact record. It is a separate class from TargetUpdateNew_Site, so the two
    ''' records cannot share one wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_SiteContact
        Inherits TargetUpdate
        
        Private new_SiteContactField As new_sitecontact
        
        '''<remarks/>
        Public Property New_SiteContact() As new_sitecontact
            Get
                Return Me.new_SiteContactField
            End Get
            Set
                Me.new_SiteContactField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_site record. The class has the same shape as TargetUpdateSite but a different
    ''' type name, so the serialized xsi:type tells the two apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_Site
        Inherits TargetUpdate
        
        Private new_SiteField As new_site
        
        '''<remarks/>
        Public Property New_Site() As new_site
            Get
                Return Me.new_SiteField
            End Get
            Set
                Me.new_SiteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a new_servciecode record. The spelling New_ServcieCode appears in the class,
    ''' property, field and type names, and all of them must stay consistent for the XML names to
    ''' line up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_ServcieCode
        Inherits TargetUpdate
        
        ''' <summary>
        ''' The field type new_servciecode must keep exactly this name, because the property is
        ''' declared with the same type.
        ''' </summary>
        Private new_ServcieCodeField As new_servciecode
        
        '''<remarks/>
        Public Property New_ServcieCode() As new_servciecode
            Get
                Return Me.new_ServcieCodeField
            End Get
            Set
                Me.new_ServcieCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_secondaryinstitutions record using the standard pattern: a private field, a
    ''' public property, and no logic in either accessor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_SecondaryInstitutions
        Inherits TargetUpdate
        
        Private new_SecondaryInstitutionsField As new_secondaryinstitutions
        
        '''<remarks/>
        Public Property New_SecondaryInstitutions() As new_secondaryinstitutions
            Get
                Return Me.new_SecondaryInstitutionsField
            End Get
            Set
                Me.new_SecondaryInstitutionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a new_salesstage record; the wrapper itself adds no validation, so any value of that
    ''' type, including Nothing, is accepted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_SalesStage
        Inherits TargetUpdate
        
        Private new_SalesStageField As new_salesstage
        
        '''<remarks/>
        Public Property New_SalesStage() As new_salesstage
            Get
                Return Me.new_SalesStageField
            End Get
            Set
                Me.new_SalesStageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_purchasehistory record that is serialized as the New_PurchaseHistory element
    ''' under the class's XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_PurchaseHistory
        Inherits TargetUpdate
        
        Private new_PurchaseHistoryField As new_purchasehistory
        
        '''<remarks/>
        Public Property New_PurchaseHistory() As new_purchasehistory
            Get
                Return Me.new_PurchaseHistoryField
            End Get
            Set
                Me.new_PurchaseHistoryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a new_partsused record. It is distinct from TargetUpdateNew_PartRequest, and each
    ''' wrapper accepts only its own record type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_PartsUsed
        Inherits TargetUpdate
        
        Private new_PartsUsedField As new_partsused
        
        '''<remarks/>
        Public Property New_PartsUsed() As new_partsused
            Get
                Return Me.new_PartsUsedField
            End Get
            Set
                Me.new_PartsUsedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_partrequest record; one request per wrapper instance, replaced on each
    ''' assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_PartRequest
        Inherits TargetUpdate
        
        Private new_PartRequestField As new_partrequest
        
        '''<remarks/>
        Public Property New_PartRequest() As new_partrequest
            Get
                Return Me.new_PartRequestField
            End Get
            Set
                Me.new_PartRequestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a new_netdoc record. It is binary-serializable through the Serializable attribute and
    ''' XML-serializable through its public read/write property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_NetDoc
        Inherits TargetUpdate
        
        Private new_NetDocField As new_netdoc
        
        '''<remarks/>
        Public Property New_NetDoc() As new_netdoc
            Get
                Return Me.new_NetDocField
            End Get
            Set
                Me.new_NetDocField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a new_lawinterests record. Leaving New_LawInterests unset yields a TargetUpdate with
    ''' no entity element inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_LawInterests
        Inherits TargetUpdate
        
        Private new_LawInterestsField As new_lawinterests
        
        '''<remarks/>
        Public Property New_LawInterests() As new_lawinterests
            Get
                Return Me.new_LawInterestsField
            End Get
            Set
                Me.new_LawInterestsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a new_inventory record in the same single-slot form, and it is serialized under the
    ''' derived type name TargetUpdateNew_Inventory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateNew_Inventory
        Inherits TargetUpdate
        
        ''' <summary>
        ''' Backing storage for New_Inventory; it starts as Nothing and changes only through the
        ''' property setter.
        ''' </summary>
        Private new_InventoryField As new_inventory
        
        '''<remarks/>
        Public Property New_Inventory() As new_inventory
            Get
                Return Me.new_InventoryField
            End Get
            Set
                Me.new_InventoryField = value
            End Set
        End Property
    End Class
    
End Namespace

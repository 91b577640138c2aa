' Defines the XML-serializable types that serve as create and delete targets in the web service's
' message namespace, so XmlSerializer can write them into requests and read them back. Each
' delete-target class derives from TargetDelete and carries only a Guid EntityId. Each
' create-target class derives from the abstract TargetCreate and wraps one entity object. Every
' class keeps its value in a private field behind a public read/write property, and XmlSerializer
' binds only to that property, so the field name never reaches the XML. When a subclass instance
' sits in a TargetCreate-typed slot, the serializer marks its concrete class with xsi:type, which
' it can do only because TargetCreate's XmlInclude list names that subclass; a new create target
' must be added to that list too.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' XmlType places this class in the service's message namespace under its own class name, so
    ''' that name is what appears as the XML type. DebuggerStepThrough lets the debugger step past
    ''' these trivial accessors, and DesignerCategory("code") keeps the designer from opening the
    ''' file as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCustomerAddress
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing store for EntityId. A Guid is a value type and can never be Nothing, so an
        ''' instance serialized before EntityId is set still writes the default Guid rather than
        ''' leaving the element out.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' XmlSerializer calls this getter when writing XML and emits an element named
                ' EntityId, because no XmlElement attribute renames it. Renaming the property
                ' therefore changes the XML the service receives.
                Return Me.entityIdField
            End Get
            Set
                ' The setter accepts any Guid without checks, and XmlSerializer uses this same
                ' setter when deserializing, so whatever the XML held is stored here as is.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteContractTemplate
        Inherits TargetDelete
        
        ''' <summary>
        ''' Has the same single-Guid shape as the other delete targets. Only the class name, carried
        ''' as the XML type name, sets a contract template delete apart from them.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning copies the Guid value, so later changes to the caller's variable do
                ' not affect what gets serialized.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteContractDetail
        Inherits TargetDelete
        
        ''' <summary>
        ''' The class is also marked Serializable, so runtime binary serialization would persist
        ''' this private field by its name. Renaming entityIdField would break data saved that way,
        ''' whereas XmlSerializer sees only the public property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid with no lazy default or computation, so the value read
                ' is exactly the last one assigned, or the type default if none was.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteContract
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the only data a TargetDeleteContract carries; the class declares nothing beyond
        ''' this field and its property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assignment raises no change notification and runs no validation, so callers must
                ' set EntityId before handing the object to code that serializes it.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteContact
        Inherits TargetDelete
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor, and this class relies on the
        ''' implicit one VB supplies. Adding a constructor with parameters would also require
        ''' declaring an empty one.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' The getter has no side effects, so serializing the same instance twice yields
                ' the same EntityId element both times.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteConstraintBasedGroup
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing field for the constraint-based group delete. Nothing ties the Guid to a
        ''' particular record type beyond the enclosing class, so any Guid can be stored.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Setting EntityId again simply overwrites the earlier Guid, since the object
                ' keeps no history. One instance can therefore be reused for successive deletes by
                ' reassigning it before each serialization.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCompetitor
        Inherits TargetDelete
        
        ''' <summary>
        ''' EntityId is the only public read/write member declared here, so it is the only element
        ''' this class itself adds when XmlSerializer writes it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Read by the serializer when building the message and by any caller inspecting
                ' the target; the value comes straight from entityIdField.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCampaignResponse
        Inherits TargetDelete
        
        ''' <summary>
        ''' Field for the campaign response delete target. The property carries no XmlIgnore or
        ''' XmlElement attribute, so whether it is included and what its element is called both
        ''' follow XmlSerializer defaults.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' value is the implicit setter parameter VB supplies when no parameter list
                ' follows Set, and it has the property's type, Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCampaignActivity
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the Guid for a campaign activity delete. Like every delete target in this file, it
        ''' carries an identifier only, not the entity's fields.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the identifier unchanged. XmlSerializer handles turning it into text and
                ' writes a Guid in its standard hyphenated form.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCampaign
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing field for TargetDeleteCampaign; a freshly constructed instance holds the Guid
        ''' default here until the setter runs.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Stores the caller's Guid. Because XmlSerializer fills objects through this same
                ' setter, a deserialized TargetDeleteCampaign ends up with whatever value the
                ' EntityId element contained.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier field for the calendar delete target. The class declares no other state, so
        ''' this Guid is the only difference it can contribute between two instances.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Getter used when writing XML; reading it never fails, because a Guid field
                ' always holds a value.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteBusinessUnitNewsArticle
        Inherits TargetDelete
        
        ''' <summary>
        ''' Guid field for the business unit news article delete. It is kept private so all access
        ''' goes through EntityId, the member the serializer binds to.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigning here is the only way to change the identifier, because the class has
                ' no constructor that takes one.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteBulkOperation
        Inherits TargetDelete
        
        ''' <summary>
        ''' Field for the bulk operation delete target. Because of the class's DebuggerStepThrough
        ''' attribute, stepping into EntityId from calling code passes straight over these
        ''' accessors.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the Guid so the serializer can write the EntityId element for a bulk
                ' operation delete.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteAppointment
        Inherits TargetDelete
        
        ''' <summary>
        ''' Guid field for the appointment delete target. XmlSerializer ignores private fields and
        ''' reaches this one only through the public EntityId property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites any earlier identifier. There is no companion Specified flag, so the
                ' serializer cannot be told to leave EntityId out.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteAnnualFiscalCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Field for the annual fiscal calendar delete. As its own subtype, it serializes under its
        ''' own type name, separate from TargetDeleteCalendar, even though both hold just a Guid.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain read of the stored Guid. Because both the getter and the setter are
                ' public, XmlSerializer treats EntityId as a read/write member and uses it in both
                ' directions.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteAnnotation
        Inherits TargetDelete
        
        ''' <summary>
        ''' Guid field for the annotation delete target; this class does not detect a Guid that
        ''' belongs to a record of another kind.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The setter does not compare with the current value, so assigning the same Guid
                ' again leaves the object unchanged.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteActivityMimeAttachment
        Inherits TargetDelete
        
        ''' <summary>
        ''' Field for the activity mime attachment delete; its shape and serialization behaviour
        ''' match the other delete targets.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns entityIdField to the serializer or a caller. Nothing is cached
                ' elsewhere, so the field is the single place the identifier lives.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteAccount
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier field for the account delete, the last delete target here. After it the file
        ''' turns to the create targets, which wrap whole entity objects instead of a Guid.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Stores the Guid; at this level the account delete carries nothing beyond this
                ' identifier.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_TimeTrack)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_LawInterests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_SiteContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreatePriceLevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreatePluginType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreatePhoneCall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateOrderClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateOpportunityProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateOpportunityClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Trials)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSubject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_ServcieCode)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_SecondaryInstitutions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_SalesStage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_PurchaseHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_PartsUsed)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_PartRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_NetDoc)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Inventory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Interests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_InstalledProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_HCPContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_CrossSellSuggestions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Criteria)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_CampaignHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Authored)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Attributes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Attended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateNew_Submitted)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateMonthlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateKbArticleTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateKbArticleComment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateKbArticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateInvoiceDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateIncidentResolution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateFixedMonthlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateFax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateEquipment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateDiscountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateDiscount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCustomerRelationship)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCustomerOpportunityRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCustomerAddress)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateContractTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateContractDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateContract)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateConstraintBasedGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCompetitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCampaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateBusinessUnitNewsArticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateBusinessUnit)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateAnnualFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateAnnotation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateActivityMimeAttachment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateProductPriceLevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateQuarterlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateQueue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateQuoteClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateQuoteDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateRelationshipRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateRelationshipRoleMap)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateResourceSpec)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSalesLiterature)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSalesLiteratureItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSalesOrderDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSavedQuery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSemiAnnualFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateService)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSite)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateSystemUser)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateTeam)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateTerritory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateUoM)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCreateUserQuery))>  _
    Public MustInherit Class TargetCreate
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateUserQuery
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the userquery to create. TargetCreateUserQuery can stand where a TargetCreate is
        ''' expected only because the abstract base lists it in XmlInclude, and XmlSerializer then
        ''' writes xsi:type to mark the concrete class.
        ''' </summary>
        Private userQueryField As userquery
        
        '''<remarks/>
        Public Property UserQuery() As userquery
            Get
                ' Returns the stored userquery. If that value is a reference left as Nothing,
                ' XmlSerializer omits the UserQuery element instead of writing an empty one.
                Return Me.userQueryField
            End Get
            Set
                ' Stores what it is given with no null check, so assigning Nothing is accepted and
                ' simply clears the wrapped value.
                Me.userQueryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateUoM
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the uom to create. The property is named UoM, so the XML element uses that
        ''' exact casing.
        ''' </summary>
        Private uoMField As uom
        
        '''<remarks/>
        Public Property UoM() As uom
            Get
                Return Me.uoMField
            End Get
            Set
                ' Stores the uom. TargetCreateUoM has no other members, so this one property is
                ' everything the serializer writes for the class itself.
                Me.uoMField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateTerritory
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the territory to create; unlike the delete targets, which carry only a Guid, each
        ''' create target carries a full entity object.
        ''' </summary>
        Private territoryField As territory
        
        '''<remarks/>
        Public Property Territory() As territory
            Get
                ' Getter XmlSerializer uses to emit a Territory element that contains the
                ' territory's own serialized members.
                Return Me.territoryField
            End Get
            Set
                Me.territoryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateTemplate
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the template to create; nothing in this wrapper checks that it is filled
        ''' before the object is serialized.
        ''' </summary>
        Private templateField As template
        
        '''<remarks/>
        Public Property Template() As template
            Get
                Return Me.templateField
            End Get
            Set
                ' Assigning replaces any earlier template, so one TargetCreateTemplate carries
                ' exactly one template at a time.
                Me.templateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateTeam
        Inherits TargetCreate
        
        ''' <summary>
        ''' Backing store for the team being created. No attribute overrides its naming, so
        ''' XmlSerializer writes it as a Team element in the class's namespace.
        ''' </summary>
        Private teamField As team
        
        '''<remarks/>
        Public Property Team() As team
            Get
                ' Returns the stored team as is, with no check.
                Return Me.teamField
            End Get
            Set
                Me.teamField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateTask
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the task to create. TargetCreateTask appears in TargetCreate's XmlInclude list,
        ''' which is what lets it be serialized through a TargetCreate-typed slot.
        ''' </summary>
        Private taskField As task
        
        '''<remarks/>
        Public Property Task() As task
            Get
                Return Me.taskField
            End Get
            Set
                ' XmlSerializer also calls this setter when deserializing, so a TargetCreateTask
                ' read from XML gets its task from the Task element.
                Me.taskField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSystemUser
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the systemuser to create; it is reached only through the SystemUser property.
        ''' </summary>
        Private systemUserField As systemuser
        
        '''<remarks/>
        Public Property SystemUser() As systemuser
            Get
                ' Getter XmlSerializer uses to emit the SystemUser element.
                Return Me.systemUserField
            End Get
            Set
                Me.systemUserField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSubject
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the subject to create; like every create target here, the class adds a single
        ''' property and no logic.
        ''' </summary>
        Private subjectField As subject
        
        '''<remarks/>
        Public Property Subject() As subject
            Get
                Return Me.subjectField
            End Get
            Set
                ' Plain assignment of the subject, with no validation.
                Me.subjectField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSite
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the site to create. The class has only the implicit parameterless constructor,
        ''' which XmlSerializer needs to create an instance.
        ''' </summary>
        Private siteField As site
        
        '''<remarks/>
        Public Property Site() As site
            Get
                ' Returns the stored site for serialization.
                Return Me.siteField
            End Get
            Set
                Me.siteField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateServiceAppointment
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the serviceappointment to create; the ServiceAppointment element name comes from
        ''' the property name.
        ''' </summary>
        Private serviceAppointmentField As serviceappointment
        
        '''<remarks/>
        Public Property ServiceAppointment() As serviceappointment
            Get
                Return Me.serviceAppointmentField
            End Get
            Set
                ' Stores the serviceappointment with no validation.
                Me.serviceAppointmentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateService
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the service to create. TargetCreateService is a separate type from
        ''' TargetCreateServiceAppointment and serializes under its own type name.
        ''' </summary>
        Private serviceField As service
        
        '''<remarks/>
        Public Property Service() As service
            Get
                ' Returns the wrapped service unchanged.
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSemiAnnualFiscalCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the semiannualfiscalcalendar to create; it is a separate subtype from the other
        ''' calendar-style create targets in the XmlInclude list.
        ''' </summary>
        Private semiAnnualFiscalCalendarField As semiannualfiscalcalendar
        
        '''<remarks/>
        Public Property SemiAnnualFiscalCalendar() As semiannualfiscalcalendar
            Get
                Return Me.semiAnnualFiscalCalendarField
            End Get
            Set
                ' Stores the semiannualfiscalcalendar with no check.
                Me.semiAnnualFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSavedQuery
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the savedquery to create. It has the same shape as TargetCreateUserQuery but
        ''' is a distinct type, so the two serialize under different type names.
        ''' </summary>
        Private savedQueryField As savedquery
        
        '''<remarks/>
        Public Property SavedQuery() As savedquery
            Get
                ' Getter XmlSerializer calls to write the SavedQuery element.
                Return Me.savedQueryField
            End Get
            Set
                Me.savedQueryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSalesOrderDetail
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the salesorderdetail to create. This wrapper has no link to any
        ''' TargetCreateSalesOrder; the two classes are independent.
        ''' </summary>
        Private salesOrderDetailField As salesorderdetail
        
        '''<remarks/>
        Public Property SalesOrderDetail() As salesorderdetail
            Get
                ' Returns the wrapped salesorderdetail.
                Return Me.salesOrderDetailField
            End Get
            Set
                Me.salesOrderDetailField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSalesOrder
        Inherits TargetCreate
        
        ''' <summary>
        ''' Field for the salesorder to create, the last create target in this file.
        ''' </summary>
        Private salesOrderField As salesorder
        
        '''<remarks/>
        Public Property SalesOrder() As salesorder
            Get
                Return Me.salesOrderField
            End Get
            Set
                ' Stores the salesorder. As with every wrapper here, XmlSerializer also uses this
                ' setter to fill the object when reading XML.
                Me.salesOrderField = value
            End Set
        End Property
    End Class
    
End Namespace

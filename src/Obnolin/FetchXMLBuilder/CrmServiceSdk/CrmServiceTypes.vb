' Holds plain data classes that XmlSerializer converts to and from the SOAP messages of a web
' service. Some are response objects carrying one Guid. The others are abstract "target" bases
' whose concrete subclasses name one record by Guid, with an added name string in the Dynamic
' variants. Classes with properties back each one with a private field, because XmlSerializer
' reads and writes only public settable members and needs the implicit parameterless constructor
' that no class here replaces. All behaviour lies in the attributes: the XML namespace, the
' XmlInclude lists that let a base-typed member hold and round-trip any listed subclass, and the
' order of the properties.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Obnolin.FetchXMLBuilder.CrmServiceSdk

    ''' <summary>
    ''' The XmlType namespace qualifies the element names this class reads and writes. XmlSerializer
    ''' skips unknown elements instead of failing, so a response in any other namespace would
    ''' deserialize with CampaignItemId left unset. DebuggerStepThrough makes the debugger step over
    ''' these accessors. DesignerCategory("code") keeps the IDE from opening the class in the
    ''' component designer.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AddItemCampaignResponse
        Inherits Response

        ''' <summary>
        ''' Guid is a value type, so a new instance starts with the default Guid rather than
        ''' Nothing. That value is written to XML even if no caller ever sets the property.
        ''' </summary>
        Private campaignItemIdField As System.Guid

        '''<remarks/>
        Public Property CampaignItemId() As System.Guid
            Get
                ' The element name CampaignItemId comes from the property name, not the field, so
                ' renaming the property changes the XML contract.
                Return Me.campaignItemIdField
            End Get
            Set(ByVal value As System.Guid)
                ' The setter stores the value without checks, so whatever Guid arrives from the
                ' wire is kept as is.
                Me.campaignItemIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as AddItemCampaignResponse, but needs its own type so the serializer can
    ''' map the separate response type and its element CampaignActivityItemId.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AddItemCampaignActivityResponse
        Inherits Response

        ''' <summary>
        ''' Since XmlSerializer writes members of the base class before those of the derived class,
        ''' this element follows any inherited elements in the output.
        ''' </summary>
        Private campaignActivityItemIdField As System.Guid

        '''<remarks/>
        Public Property CampaignActivityItemId() As System.Guid
            Get
                Return Me.campaignActivityItemIdField
            End Get
            Set(ByVal value As System.Guid)
                ' The serializer calls this setter while reading a response, so code placed here
                ' would run during deserialization.
                Me.campaignActivityItemIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declares no members, so its only role is to be a distinct type that a response can be
    ''' deserialized into. An instance carries only what it inherits.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AddDeploymentLicensesResponse
        Inherits Response
    End Class

    ''' <summary>
    ''' The XmlInclude list is the only way the serializer learns about the four merge subclasses.
    ''' Passing an unlisted subclass where a TargetMerge is expected throws
    ''' InvalidOperationException when serializing. Because the class is MustInherit, reading XML
    ''' always yields one of the listed subclasses, chosen by the xsi:type attribute.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code"), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeAccount)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeContact)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeDynamic)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetMergeLead))> _
    Public MustInherit Class TargetMerge
    End Class

    ''' <summary>
    ''' The Lead, Contact and Account variants differ only in their type name. The xsi:type written
    ''' for each is what tells the receiver which kind of record EntityId refers to.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetMergeLead
        Inherits TargetMerge

        ''' <summary>
        ''' If this is never set, the default Guid is still serialized, so the message names that
        ''' value rather than leaving the element out.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Unlike the fixed variants, this one sends the record kind as data in EntityName. Properties
    ''' serialize in declaration order, so EntityName is written before EntityId. Swapping the two
    ''' properties would reverse the elements, which a receiver expecting a fixed sequence may
    ''' reject.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetMergeDynamic
        Inherits TargetMerge

        ''' <summary>
        ''' No IsNullable setting is given, so a Nothing value is left out of the XML entirely
        ''' instead of being written as a nil element.
        ''' </summary>
        Private entityNameField As String

        ''' <summary>
        ''' This is the same Guid element as in the fixed variants, so code that reads EntityId
        ''' works the same whether or not a name is also sent.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityName() As String
            Get
                ' Returns Nothing until a value is set or one is read from XML, so callers should
                ' check for it before using string members.
                Return Me.entityNameField
            End Get
            Set(ByVal value As String)
                Me.entityNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Only the xsi:type written for this class separates it from the Lead and Account targets,
    ''' because all three carry just an EntityId.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetMergeContact
        Inherits TargetMerge

        ''' <summary>
        ''' Holds the Guid of the record this target names. Its element name is EntityId, the same
        ''' as in every other target class.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Selecting this class instead of a sibling changes only the xsi:type the serializer writes.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetMergeAccount
        Inherits TargetMerge

        ''' <summary>
        ''' The backing field is private and has no XmlIgnore, so XmlSerializer reaches it only
        ''' through the public EntityId property.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Every concrete delete target passed where a TargetDelete is expected must appear in this
    ''' list, or serialization throws InvalidOperationException. Adding a delete target means adding
    ''' both the subclass and a line here. The order of the list does not affect the XML written.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code"), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContractDetail)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAccount)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteActivityMimeAttachment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAnnotation)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAnnualFiscalCalendar)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAppointment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBulkOperation)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBusinessUnitNewsArticle)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCalendar)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaign)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaignActivity)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaignResponse)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCompetitor)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteConstraintBasedGroup)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContact)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContract)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQueue)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContractTemplate)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerAddress)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerOpportunityRole)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerRelationship)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDiscount)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDiscountType)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDynamic)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteEmail)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteEquipment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteFax)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteFixedMonthlyFiscalCalendar)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIncident)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIncidentResolution)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteInvoice)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteInvoiceDetail)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticle)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticleComment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticleTemplate)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLead)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLetter)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteList)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteMonthlyFiscalCalendar)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_ProductLicense)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunity)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunityClose)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunityProduct)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOrderClose)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePhoneCall)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePluginType)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePriceLevel)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteProduct)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteProductPriceLevel)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuarterlyFiscalCalendar)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSubject)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuote)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuoteClose)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuoteDetail)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRelationshipRole)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRelationshipRoleMap)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteResourceSpec)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRole)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesLiterature)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesLiteratureItem)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesOrder)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesOrderDetail)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSavedQuery)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSemiAnnualFiscalCalendar)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteService)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteServiceAppointment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSite)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteTask)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteTemplate)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteTerritory)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteUoM)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteUoMSchedule)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteUserQuery)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteWFProcessInstance))> _
    Public MustInherit Class TargetDelete
    End Class

    ''' <summary>
    ''' This group names its base through the CrmServiceSdk namespace and reads its field without
    ''' Me. Both resolve to the same base class and field as the shorter forms used elsewhere, so
    ''' the XML written is identical.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetDeleteWFProcessInstance
        Inherits CrmServiceSdk.TargetDelete

        ''' <summary>
        ''' Like every EntityId field here, this value type never becomes Nothing, so the element is
        ''' always present in the output.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return entityIdField
            End Get
            Set(ByVal value As System.Guid)
                ' The setter assigns without validation, so an instance built in code can hold any
                ' Guid the caller supplies.
                entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Follows the same pattern as the other delete targets. Only the class name, and therefore its
    ''' xsi:type, varies.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetDeleteUserQuery
        Inherits CrmServiceSdk.TargetDelete

        ''' <summary>
        ''' Holds the identifier of the record this delete target names.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return entityIdField
            End Get
            Set(ByVal value As System.Guid)
                entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has a separate type from TargetDeleteUoM even though both carry only an EntityId, so the
    ''' receiver can tell the two record kinds apart.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetDeleteUoMSchedule
        Inherits CrmServiceSdk.TargetDelete

        ''' <summary>
        ''' Holds the identifier of the record this delete target names. Its element name is
        ''' EntityId.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return entityIdField
            End Get
            Set(ByVal value As System.Guid)
                entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The serializer accepts this class as a TargetDelete value only because it appears in the
    ''' base class's XmlInclude list.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetDeleteUoM
        Inherits CrmServiceSdk.TargetDelete

        ''' <summary>
        ''' Holds the identifier of the record this delete target names.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return entityIdField
            End Get
            Set(ByVal value As System.Guid)
                entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the last delete target in this group. Like the others, its only member is the Guid
    ''' of the record to remove.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetDeleteTemplate
        Inherits CrmServiceSdk.TargetDelete

        ''' <summary>
        ''' Holds the identifier of the record this delete target names.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return entityIdField
            End Get
            Set(ByVal value As System.Guid)
                entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This base has its own XmlInclude list of queued-item targets, which is separate from the
    ''' delete and merge lists. A subclass listed in one base is not accepted where another base is
    ''' expected.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code"), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignResponse)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedAppointment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedCampaignActivity)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedDynamic)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedEmail)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedFax)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedIncident)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedLetter)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedPhoneCall)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedServiceAppointment)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQueuedTask))> _
    Public MustInherit Class TargetQueued
    End Class

    ''' <summary>
    ''' Like the other queued targets, it identifies a record only by EntityId. Its kind is carried
    ''' in the xsi:type.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedTask
        Inherits TargetQueued

        ''' <summary>
        ''' Holds the identifier of the queued record.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Differs from TargetQueuedAppointment only in its type name, so choosing the wrong class
    ''' sends the wrong record kind with a valid-looking Guid.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedServiceAppointment
        Inherits TargetQueued

        ''' <summary>
        ''' Holds the identifier of the queued record.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same single-Guid shape as its siblings, so swapping classes compiles without error
    ''' but changes the meaning of the message.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedIncident
        Inherits TargetQueued

        ''' <summary>
        ''' Holds the identifier of the queued record.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This is the queued counterpart of TargetMergeDynamic. The name travels alongside the Guid,
    ''' and EntityName is written first because it is declared first.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedDynamic
        Inherits TargetQueued

        ''' <summary>
        ''' When this is left as Nothing, the element is left out, and the message carries only
        ''' EntityId.
        ''' </summary>
        Private entityNameField As String

        ''' <summary>
        ''' Is set independently of EntityName. No code here checks that the two belong together.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set(ByVal value As String)
                Me.entityNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds only an EntityId. The class name selects which record kind the queued Guid refers to.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedCampaignResponse
        Inherits TargetQueued

        ''' <summary>
        ''' Holds the identifier of the queued record.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Is one of the entries in TargetQueued's XmlInclude list, which is what lets it be sent
    ''' through a member typed as the base.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedAppointment
        Inherits TargetQueued

        ''' <summary>
        ''' Holds the identifier of the queued record.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This base lists five quantify targets: four fixed record kinds and one Dynamic variant that
    ''' carries a name. Serializing a subclass missing from this list through a TargetQuantify
    ''' member fails.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code"), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifySalesOrder)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyDynamic)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyInvoice)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyOpportunity)), _
     Xml.Serialization.XmlIncludeAttribute(GetType(TargetQuantifyQuote))> _
    Public MustInherit Class TargetQuantify
    End Class

    ''' <summary>
    ''' Carries the Guid of one record. The xsi:type written for this class tells the receiver which
    ''' record kind that is.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQuantifySalesOrder
        Inherits TargetQuantify

        ''' <summary>
        ''' Holds the identifier of the record to quantify.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as the other quantify targets. Only its type name changes the XML
    ''' written.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQuantifyQuote
        Inherits TargetQuantify

        ''' <summary>
        ''' Holds the identifier of the record to quantify.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries only an EntityId, like the sibling quantify targets.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQuantifyOpportunity
        Inherits TargetQuantify

        ''' <summary>
        ''' Holds the identifier of the record to quantify.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the record kind as EntityName next to EntityId, in that order on the wire, matching
    ''' the other Dynamic variants.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQuantifyDynamic
        Inherits TargetQuantify

        ''' <summary>
        ''' Is omitted from the XML when Nothing. A receiver would then get only the Guid, with no
        ''' record kind from this class.
        ''' </summary>
        Private entityNameField As String

        ''' <summary>
        ''' Holds the identifier of the record to quantify.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set(ByVal value As String)
                Me.entityNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Is the only class here in the CoreTypes XML namespace instead of the WebServices one, so its
    ''' Id and Name elements are qualified differently from the targets. It has no base class and no
    ''' XmlInclude list, and it pairs a Guid with a name.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/CoreTypes"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class Moniker

        ''' <summary>
        ''' Is serialized as the Id element. Like the other Guid fields, it is always written,
        ''' whether or not it has been set.
        ''' </summary>
        Private idField As System.Guid

        ''' <summary>
        ''' A Nothing name is omitted from the XML, so a deserialized Moniker can have an Id and no
        ''' Name.
        ''' </summary>
        Private nameField As String

        '''<remarks/>
        Public Property Id() As System.Guid
            Get
                Return Me.idField
            End Get
            Set(ByVal value As System.Guid)
                Me.idField = value
            End Set
        End Property

        '''<remarks/>
        Public Property Name() As String
            Get
                ' Returns the stored reference as is, so callers see Nothing when no Name element
                ' was present.
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
    End Class

End Namespace

' Describes, as XML-serializable types, which single record a delete request should remove. There
' is one abstract base type and one subclass per kind of record, and each subclass holds only that
' record's Guid identifier. The base type lists every subclass through XmlInclude attributes, so
' XmlSerializer can write or read any of them wherever a member is declared as TargetDelete, and
' it marks the concrete kind with an xsi:type attribute named after the subclass. All types share
' one CRM web-services XML namespace, so type and element names must match that schema exactly. A
' caller picks the subclass for the record kind, sets EntityId, and places the object where a
' TargetDelete is expected.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Inventory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteActivityMimeAttachment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAnnotation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAnnualFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBulkOperation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteBusinessUnitNewsArticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCompetitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteConstraintBasedGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContract)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContractDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteContractTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerAddress)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerOpportunityRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteCustomerRelationship)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDiscount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDiscountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteEquipment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteFax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteFixedMonthlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteIncidentResolution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteInvoiceDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticleComment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteKbArticleTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteMonthlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Attended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Attributes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Authored)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_CampaignHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Criteria)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_CrossSellSuggestions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_HCPContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_InstalledProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Interests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_LawInterests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_NetDoc)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_PartRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_PartsUsed)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_PurchaseHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_SalesStage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_SecondaryInstitutions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_ServcieCode)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_SiteContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Submitted)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_TimeTrack)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteNew_Trials)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunityClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOpportunityProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteOrderClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePhoneCall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePluginType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeletePriceLevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteProductPriceLevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuarterlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQueue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuoteClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteQuoteDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRelationshipRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRelationshipRoleMap)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteResourceSpec)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesLiterature)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesLiteratureItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSalesOrderDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSavedQuery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSemiAnnualFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteService)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSite)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteSubject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteTerritory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteUoM)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteUoMSchedule)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteUserQuery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetDeleteWFProcessInstance)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public MustInherit Partial Class TargetDelete
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteWFProcessInstance
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing store for EntityId. Because Guid is a structure, this field can never be
        ''' Nothing, so an instance whose identifier was never assigned still serializes the default
        ''' Guid value.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid by value, so changing the returned copy leaves this
                ' target untouched.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value without any check. XmlSerializer also reaches this setter when
                ' reading XML, after it has parsed the element text as a Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteUserQuery
        Inherits TargetDelete
        
        ''' <summary>
        ''' This field is the subclass's only state. The record kind is carried by the class itself,
        ''' which XmlSerializer writes as the xsi:type name, so the class must stay listed in the
        ''' XmlInclude attributes on TargetDelete.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' XmlSerializer uses this getter when writing the EntityId element. Renaming the
                ' property would rename the element in the output.
                Return Me.entityIdField
            End Get
            Set
                ' Any Guid is accepted, including one already set on another target, because
                ' nothing here checks for duplicates.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteUoMSchedule
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the identifier of the record to remove. The class declares no constructor, so the
        ''' implicit public parameterless one meets XmlSerializer's requirement for creating
        ''' instances.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' A plain field read with no lazy work, so repeated reads give the same value
                ' until the setter runs again.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites any earlier identifier, so the last assignment before serialization
                ' is the one written.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteUoM
        Inherits TargetDelete
        
        ''' <summary>
        ''' The Serializable attribute lets field-based formatters persist this private member
        ''' directly, independent of the property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' The class carries DebuggerStepThrough, so the debugger steps over this accessor
                ' instead of entering it.
                Return Me.entityIdField
            End Get
            Set
                ' The setter makes EntityId a read/write property. Without it, XmlSerializer would
                ' skip the property and the element would vanish from the XML.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteTemplate
        Inherits TargetDelete
        
        ''' <summary>
        ''' The identifier is neither a nullable Guid nor paired with an EntityIdSpecified member,
        ''' so the element is written on every serialization.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the current identifier. No defensive copy is needed because a Guid value
                ' cannot be changed in place.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the new identifier exactly as given, with no validation and no change
                ' notification.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSite
        Inherits TargetDelete
        
        ''' <summary>
        ''' XmlType sets only the namespace, so the class name doubles as the xsi:type value;
        ''' renaming this class changes what gets serialized.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' XmlSerializer reads this value to produce the EntityId element text in the
                ' standard hyphenated Guid string form.
                Return Me.entityIdField
            End Get
            Set
                ' Called during deserialization with the parsed value. Text that is not a valid
                ' Guid makes the serializer fail before this setter runs.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteServiceAppointment
        Inherits TargetDelete
        
        ''' <summary>
        ''' This is the sole data member, and it matches the one every sibling declares, so only the
        ''' runtime type tells this target apart.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the identifier unchanged, so serialization and the caller's reads always
                ' see the same value.
                Return Me.entityIdField
            End Get
            Set
                ' The assignment replaces the previous value outright, and nothing here records
                ' that a change occurred.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteService
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing field for this record kind's identifier. Two instances of this class with the
        ''' same Guid describe the same target.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Simple accessor that performs no lookup or formatting of its own.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any Guid. The value is only sent when the object is serialized, not when
                ' it is assigned.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSemiAnnualFiscalCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the identifier for this record kind. The class is Partial, so any other part must
        ''' not declare a member with the same name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the field as stored. XmlSerializer calls this getter once for each
                ' object it writes.
                Return Me.entityIdField
            End Get
            Set
                ' Writes the field directly. Because Option Strict is Off, an assignment from an
                ' Object-typed value compiles and is converted at run time, and it fails then if
                ' the value is not a Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSavedQuery
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier of the record to delete. It is the only thing serialized for this subclass
        ''' apart from the xsi:type marker.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Gives back the identifier, which XmlSerializer emits as a child element named
                ' EntityId.
                Return Me.entityIdField
            End Get
            Set
                ' Replaces the stored identifier. XmlSerializer calls it while reading a matching
                ' element so that round-tripped objects keep their Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSalesOrderDetail
        Inherits TargetDelete
        
        ''' <summary>
        ''' State for this subclass is limited to one Guid, so copying an instance needs only this
        ''' field.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the Guid with no side effects, so reading it in a watch window or a log
                ' call cannot change the object.
                Return Me.entityIdField
            End Get
            Set
                ' Sets the Guid directly. Assigning the same value twice has no further effect.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSalesOrder
        Inherits TargetDelete
        
        ''' <summary>
        ''' The Guid field that decides which record this target names. Its value is written
        ''' unchanged into the EntityId element.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Read-only access to the stored Guid, returned as a value copy.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the supplied Guid. It is the only way, besides field-based formatters, to
                ' change this object's state.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSalesLiteratureItem
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the target identifier. The owning class is one of the types listed through
        ''' XmlInclude on TargetDelete, which lets it be serialized through that base type.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the identifier that will be sent for this record kind.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts the identifier without checks. Any rule about which Guids are meaningful
                ' lies outside this class.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteSalesLiterature
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing value for EntityId. The XML element name comes from the property, not from this
        ''' field's name, so renaming the field leaves the XML unchanged.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the field unchanged. Because the getter has no logic, the serialized
                ' value always equals the last value set.
                Return Me.entityIdField
            End Get
            Set
                ' Assigns the identifier. XmlSerializer needs this public setter to fill EntityId
                ' when it builds objects from XML.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteRole
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier of the record named by this target. Because Guid is a structure, it always
        ''' holds some value.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain getter. XmlSerializer reads it once per object when writing, and callers
                ' read it to find the target.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the identifier, with no event raised and no check against a previous
                ' value.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteResourceSpec
        Inherits TargetDelete
        
        ''' <summary>
        ''' Single Guid field, serialized as the EntityId element inside the element that carries
        ''' this type's xsi:type.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored identifier without transforming it.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the identifier as given. A reused or arbitrary Guid is passed along
                ' unchanged.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteRelationshipRoleMap
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the identifier for this record kind. Its presence in the XmlInclude attributes on
        ''' the base type lets it appear wherever TargetDelete is declared.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the Guid by value, so a caller holding the result cannot affect later
                ' serialization.
                Return Me.entityIdField
            End Get
            Set
                ' Replaces the Guid. Each call simply overwrites the field, so the order of calls
                ' only matters for which value wins.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteRelationshipRole
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier field. It pairs with the class name, which XmlSerializer writes as xsi:type
        ''' to tell the reader what kind of record the Guid refers to.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Accessor read by XmlSerializer and by code that needs the target's identifier.
                Return Me.entityIdField
            End Get
            Set
                ' Direct assignment with no validation, logging or notification.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteQuote
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the record identifier. A Guid cannot overflow or be empty the way a string can, so
        ''' no size or null rules apply.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns what was last stored, or the default Guid if nothing was stored.
                Return Me.entityIdField
            End Get
            Set
                ' Sets the identifier. XmlSerializer also calls it after parsing the EntityId
                ' element text.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteQueue
        Inherits TargetDelete
        
        ''' <summary>
        ''' Only member of this subclass. Serializing an instance through a TargetDelete-typed
        ''' member yields an xsi:type equal to this class name plus one EntityId element.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid as is.
                Return Me.entityIdField
            End Get
            Set
                ' Assigns the Guid without range or existence checks.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteQuarterlyFiscalCalendar
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier of the target record. The field is private, so XmlSerializer reaches it only
        ''' through the public property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain getter whose result is written as the EntityId text.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the Guid. A later assignment fully replaces an earlier one, and only the
                ' final value is serialized.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteProductPriceLevel
        Inherits TargetDelete
        
        ''' <summary>
        ''' Backing Guid for this record kind. Like every sibling, this class relies on the base
        ''' type's XmlInclude list to be recognized during serialization.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored identifier, with no caching or conversion involved.
                Return Me.entityIdField
            End Get
            Set
                ' Setter used both by callers and by XmlSerializer. It accepts any Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteProduct
        Inherits TargetDelete
        
        ''' <summary>
        ''' Guid identifying the record to remove. Because it is a value type, the class needs no
        ''' constructor to initialize it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the current Guid, which is serialized as the text of the EntityId
                ' element.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the Guid directly, with no side effects beyond the field write.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeletePriceLevel
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds this target's identifier. Renaming either this class or its EntityId property
        ''' would change the XML the service receives.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain read of the identifier, safe to call any number of times.
                Return Me.entityIdField
            End Get
            Set
                ' Assigns the identifier as supplied, with no validation or normalization.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeletePluginType
        Inherits TargetDelete
        
        ''' <summary>
        ''' Single Guid state of this subclass. The class is serialized only through its type name
        ''' and this value.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the identifier by value.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the stored identifier. Nothing prevents reusing one instance for
                ' several different records in turn.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeletePhoneCall
        Inherits TargetDelete
        
        ''' <summary>
        ''' Identifier field for this record kind, written as EntityId under the shared CRM XML
        ''' namespace.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Getter with no logic, so the XML always reflects the field exactly.
                Return Me.entityIdField
            End Get
            Set
                ' Stores any Guid. XmlSerializer uses this setter when rebuilding an instance from
                ' XML.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetDeleteOrderClose
        Inherits TargetDelete
        
        ''' <summary>
        ''' Holds the identifier of the record this target names. This is the last subclass in the
        ''' file, and like every other subclass it must stay listed in the XmlInclude attributes on
        ''' TargetDelete.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid unchanged.
                Return Me.entityIdField
            End Get
            Set
                ' Sets the Guid directly. The value takes effect only when the object is next
                ' serialized.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
End Namespace

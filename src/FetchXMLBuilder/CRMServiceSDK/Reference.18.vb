' Defines XML-serializable payload classes that name the record a request acts on. Each
' TargetCreate subclass wraps one entity object behind one read/write property, so a caller picks
' the subclass for the record kind, fills that property and passes it where a TargetCreate is
' expected. TargetCompound and TargetSchedule are abstract roots whose XmlInclude lists tell
' XmlSerializer which subclasses may stand in their place. The compound subclasses pair one parent
' record with an array of child records so both travel in one payload. No state is shared between
' classes, and no call order is required: every property is a plain getter and setter over its own
' field.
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
    ''' Every class here carries the same attribute stack. Serializable allows runtime formatter
    ''' serialization, DebuggerStepThrough makes the debugger step over these accessors, and XmlType
    ''' puts the type in the service's namespace under its own class name. Because no TypeName is
    ''' given, renaming a class changes the XML type name that is written, and the receiving side
    ''' must still recognise it. DesignerCategory "code" keeps the IDE from opening the class in a
    ''' designer view.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateList
        Inherits TargetCreate
        
        ''' <summary>
        ''' Backing field, Nothing until the setter runs; with no IsNullable setting, XmlSerializer
        ''' writes no List element at all while it is Nothing rather than an empty or nil element.
        ''' </summary>
        Private listField As list
        
        ''' <summary>
        ''' The property name, not the type name, becomes the child element name, so renaming the
        ''' property changes the XML shape; XmlSerializer needs both the public getter and setter to
        ''' write and read the value back.
        ''' </summary>
        Public Property List() As list
            Get
                ' Hands back the stored reference as is; nothing is created on first read, so an
                ' unset target yields Nothing.
                Return Me.listField
            End Get
            Set
                ' Takes any value, Nothing included, with no checks; assigning twice simply
                ' replaces the earlier record.
                Me.listField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-record shape as TargetCreateList, carrying a letter; because each entity kind
    ''' gets its own subclass, the XML type name alone tells which kind of record is being created.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateLetter
        Inherits TargetCreate
        
        ''' <summary>
        ''' Stays Nothing until assigned, in which case no Letter element is serialized.
        ''' </summary>
        Private letterField As letter
        
        Public Property Letter() As letter
            Get
                Return Me.letterField
            End Get
            Set
                Me.letterField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a lead record; the element is named Lead after the property, and the value is typed as
    ''' lead.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateLead
        Inherits TargetCreate
        
        Private leadField As lead
        
        Public Property Lead() As lead
            Get
                ' Plain read of the field, with no default substituted when it is unset.
                Return Me.leadField
            End Get
            Set
                Me.leadField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Kept apart from TargetCreateKbArticle and TargetCreateKbArticleComment below; the three
    ''' share a name prefix but are separate classes with separate XML type names, so a template, an
    ''' article and a comment serialize distinctly.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateKbArticleTemplate
        Inherits TargetCreate
        
        Private kbArticleTemplateField As kbarticletemplate
        
        Public Property KbArticleTemplate() As kbarticletemplate
            Get
                Return Me.kbArticleTemplateField
            End Get
            Set
                ' No validation on assignment; whatever record is set here is what gets
                ' serialized.
                Me.kbArticleTemplateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one comment record for a knowledge base article, on its own, not nested inside an
    ''' article object.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateKbArticleComment
        Inherits TargetCreate
        
        Private kbArticleCommentField As kbarticlecomment
        
        Public Property KbArticleComment() As kbarticlecomment
            Get
                Return Me.kbArticleCommentField
            End Get
            Set
                Me.kbArticleCommentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the article record itself; the comment and template variants above are siblings, not
    ''' base or derived types of this class.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateKbArticle
        Inherits TargetCreate
        
        Private kbArticleField As kbarticle
        
        Public Property KbArticle() As kbarticle
            Get
                Return Me.kbArticleField
            End Get
            Set
                Me.kbArticleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single invoice line on its own; sending an invoice header together with its lines in
    ''' one payload uses TargetCompoundInvoice further down instead.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateInvoiceDetail
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one invoicedetail, not an array, unlike the InvoiceDetails member of the compound
        ''' invoice class.
        ''' </summary>
        Private invoiceDetailField As invoicedetail
        
        Public Property InvoiceDetail() As invoicedetail
            Get
                Return Me.invoiceDetailField
            End Get
            Set
                Me.invoiceDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only the invoice header record; any detail lines need either separate
    ''' TargetCreateInvoiceDetail payloads or the compound form.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateInvoice
        Inherits TargetCreate
        
        Private invoiceField As invoice
        
        Public Property Invoice() As invoice
            Get
                Return Me.invoiceField
            End Get
            Set
                Me.invoiceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A resolution record gets its own class separate from TargetCreateIncident, so the two kinds
    ''' are told apart by XML type name, not by inspecting the record.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateIncidentResolution
        Inherits TargetCreate
        
        Private incidentResolutionField As incidentresolution
        
        Public Property IncidentResolution() As incidentresolution
            Get
                Return Me.incidentResolutionField
            End Get
            Set
                Me.incidentResolutionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the incident record itself, with the same get/set shape as the other create targets.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateIncident
        Inherits TargetCreate
        
        Private incidentField As incident
        
        Public Property Incident() As incident
            Get
                Return Me.incidentField
            End Get
            Set
                Me.incidentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of three calendar-related create targets here, alongside
    ''' TargetCreateAnnualFiscalCalendar and TargetCreateCalendar; each carries its own record type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateFixedMonthlyFiscalCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Typed as fixedmonthlyfiscalcalendar, so only that record type can be assigned here.
        ''' </summary>
        Private fixedMonthlyFiscalCalendarField As fixedmonthlyfiscalcalendar
        
        Public Property FixedMonthlyFiscalCalendar() As fixedmonthlyfiscalcalendar
            Get
                Return Me.fixedMonthlyFiscalCalendarField
            End Get
            Set
                Me.fixedMonthlyFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a fax record; the element name Fax comes from the property.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateFax
        Inherits TargetCreate
        
        Private faxField As fax
        
        Public Property Fax() As fax
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an equipment record under an Equipment element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateEquipment
        Inherits TargetCreate
        
        Private equipmentField As equipment
        
        Public Property Equipment() As equipment
            Get
                Return Me.equipmentField
            End Get
            Set
                Me.equipmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an email record; as with the other targets, an unset Email means no element is
    ''' written.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateEmail
        Inherits TargetCreate
        
        Private emailField As email
        
        Public Property Email() As email
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Instead of a strongly typed record this carries a DynamicEntity under an element named
    ''' Entity, so one class can stand for any entity kind whose details live inside that object.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateDynamic
        Inherits TargetCreate
        
        ''' <summary>
        ''' Note the property is called Entity, not Dynamic, so the XML child element is Entity even
        ''' though the class name ends in Dynamic.
        ''' </summary>
        Private entityField As DynamicEntity
        
        Public Property Entity() As DynamicEntity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Discount types and discounts are two different record kinds, each with its own create
    ''' target; this one carries the discounttype.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateDiscountType
        Inherits TargetCreate
        
        Private discountTypeField As discounttype
        
        Public Property DiscountType() As discounttype
            Get
                Return Me.discountTypeField
            End Get
            Set
                Me.discountTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a single discount record, separate from the discount type above.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateDiscount
        Inherits TargetCreate
        
        Private discountField As discount
        
        Public Property Discount() As discount
            Get
                Return Me.discountField
            End Get
            Set
                Me.discountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a customerrelationship record under a CustomerRelationship element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCustomerRelationship
        Inherits TargetCreate
        
        Private customerRelationshipField As customerrelationship
        
        Public Property CustomerRelationship() As customerrelationship
            Get
                Return Me.customerRelationshipField
            End Get
            Set
                Me.customerRelationshipField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a customeropportunityrole record; the property name matches the class suffix as in
    ''' most create targets here.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCustomerOpportunityRole
        Inherits TargetCreate
        
        Private customerOpportunityRoleField As customeropportunityrole
        
        Public Property CustomerOpportunityRole() As customeropportunityrole
            Get
                Return Me.customerOpportunityRoleField
            End Get
            Set
                Me.customerOpportunityRoleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a customeraddress record under a CustomerAddress element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCustomerAddress
        Inherits TargetCreate
        
        Private customerAddressField As customeraddress
        
        Public Property CustomerAddress() As customeraddress
            Get
                Return Me.customerAddressField
            End Get
            Set
                Me.customerAddressField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contract template, contract detail and contract each get their own create target; this one
    ''' carries the template.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateContractTemplate
        Inherits TargetCreate
        
        Private contractTemplateField As contracttemplate
        
        Public Property ContractTemplate() As contracttemplate
            Get
                Return Me.contractTemplateField
            End Get
            Set
                Me.contractTemplateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one contract line record, not the parent contract.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateContractDetail
        Inherits TargetCreate
        
        Private contractDetailField As contractdetail
        
        Public Property ContractDetail() As contractdetail
            Get
                Return Me.contractDetailField
            End Get
            Set
                Me.contractDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the contract record; unlike invoices, quotes and sales orders, no compound form
    ''' bundling contract and lines is declared in this file.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateContract
        Inherits TargetCreate
        
        Private contractField As contract
        
        Public Property Contract() As contract
            Get
                Return Me.contractField
            End Get
            Set
                Me.contractField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a contact record under a Contact element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateContact
        Inherits TargetCreate
        
        Private contactField As contact
        
        Public Property Contact() As contact
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a constraintbasedgroup record under a ConstraintBasedGroup element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateConstraintBasedGroup
        Inherits TargetCreate
        
        Private constraintBasedGroupField As constraintbasedgroup
        
        Public Property ConstraintBasedGroup() As constraintbasedgroup
            Get
                Return Me.constraintBasedGroupField
            End Get
            Set
                Me.constraintBasedGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a competitor record under a Competitor element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCompetitor
        Inherits TargetCreate
        
        Private competitorField As competitor
        
        Public Property Competitor() As competitor
            Get
                Return Me.competitorField
            End Get
            Set
                Me.competitorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Campaign response, campaign activity and campaign are three separate targets; this one
    ''' carries the response.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCampaignResponse
        Inherits TargetCreate
        
        Private campaignResponseField As campaignresponse
        
        Public Property CampaignResponse() As campaignresponse
            Get
                Return Me.campaignResponseField
            End Get
            Set
                Me.campaignResponseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one campaign activity record.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCampaignActivity
        Inherits TargetCreate
        
        Private campaignActivityField As campaignactivity
        
        Public Property CampaignActivity() As campaignactivity
            Get
                Return Me.campaignActivityField
            End Get
            Set
                Me.campaignActivityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the campaign record itself.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCampaign
        Inherits TargetCreate
        
        Private campaignField As campaign
        
        Public Property Campaign() As campaign
            Get
                Return Me.campaignField
            End Get
            Set
                Me.campaignField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' General calendar target, distinct from the two fiscal calendar targets in this file.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateCalendar
        Inherits TargetCreate
        
        Private calendarField As calendar
        
        Public Property Calendar() As calendar
            Get
                Return Me.calendarField
            End Get
            Set
                Me.calendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a businessunitnewsarticle record, separate from the business unit target that follows.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateBusinessUnitNewsArticle
        Inherits TargetCreate
        
        Private businessUnitNewsArticleField As businessunitnewsarticle
        
        Public Property BusinessUnitNewsArticle() As businessunitnewsarticle
            Get
                Return Me.businessUnitNewsArticleField
            End Get
            Set
                Me.businessUnitNewsArticleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a businessunit record under a BusinessUnit element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateBusinessUnit
        Inherits TargetCreate
        
        Private businessUnitField As businessunit
        
        Public Property BusinessUnit() As businessunit
            Get
                Return Me.businessUnitField
            End Get
            Set
                Me.businessUnitField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an appointment for creation; scheduling an appointment goes through the TargetSchedule
    ''' family instead.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateAppointment
        Inherits TargetCreate
        
        Private appointmentField As appointment
        
        Public Property Appointment() As appointment
            Get
                Return Me.appointmentField
            End Get
            Set
                Me.appointmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the annual variant of the fiscal calendar, paired with the fixed monthly one above.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateAnnualFiscalCalendar
        Inherits TargetCreate
        
        Private annualFiscalCalendarField As annualfiscalcalendar
        
        Public Property AnnualFiscalCalendar() As annualfiscalcalendar
            Get
                Return Me.annualFiscalCalendarField
            End Get
            Set
                Me.annualFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an annotation record under an Annotation element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateAnnotation
        Inherits TargetCreate
        
        Private annotationField As annotation
        
        Public Property Annotation() As annotation
            Get
                Return Me.annotationField
            End Get
            Set
                Me.annotationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an activitymimeattachment record under an ActivityMimeAttachment element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateActivityMimeAttachment
        Inherits TargetCreate
        
        Private activityMimeAttachmentField As activitymimeattachment
        
        Public Property ActivityMimeAttachment() As activitymimeattachment
            Get
                Return Me.activityMimeAttachmentField
            End Get
            Set
                Me.activityMimeAttachmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps an account record; the element name Account matches the property.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCreateAccount
        Inherits TargetCreate
        
        Private accountField As account
        
        Public Property Account() As account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract root for payloads that carry a parent record plus its child records. Each
    ''' XmlInclude names a subclass so XmlSerializer knows it when a member typed as TargetCompound
    ''' holds that subclass and can write the matching xsi:type; a new subclass left out of this
    ''' list makes serialization fail with an InvalidOperationException for an unexpected type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetCompoundSalesOrder))>  _
    Public MustInherit Class TargetCompound
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCompoundSalesOrder
        Inherits TargetCompound
        
        ''' <summary>
        ''' Parent record of the bundle; Nothing means no SalesOrder element is written.
        ''' </summary>
        Private salesOrderField As salesorder
        
        ''' <summary>
        ''' Child lines sent with the order; held as a plain array, so its length is fixed once
        ''' assigned.
        ''' </summary>
        Private salesOrderDetailsField() As salesorderdetail
        
        Public Property SalesOrder() As salesorder
            Get
                Return Me.salesOrderField
            End Get
            Set
                Me.salesOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a SalesOrderDetails wrapper with one item element per entry, named after
        ''' the item type. IsNullable False drops Nothing entries: an array {a, Nothing, b} writes
        ''' two items and reads back as length 2, so indexes can shift. A zero-length array gives an
        ''' empty wrapper, while Nothing gives no wrapper at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property SalesOrderDetails() As salesorderdetail()
            Get
                ' Returns the array reference itself, so a caller that changes its elements
                ' changes what this target will serialize.
                Return Me.salesOrderDetailsField
            End Get
            Set
                ' Replaces the whole array; nothing here checks that the lines belong to
                ' SalesOrder.
                Me.salesOrderDetailsField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCompoundQuote
        Inherits TargetCompound
        
        ''' <summary>
        ''' The quote header that the detail lines go with.
        ''' </summary>
        Private quoteField As quote
        
        ''' <summary>
        ''' Quote lines carried alongside the header; Nothing and empty arrays serialize
        ''' differently, as described for sales orders.
        ''' </summary>
        Private quoteDetailsField() As quotedetail
        
        Public Property Quote() As quote
            Get
                Return Me.quoteField
            End Get
            Set
                Me.quoteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same array rules as SalesOrderDetails: Nothing items are skipped, so three entries with
        ''' one Nothing produce two quotedetail elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property QuoteDetails() As quotedetail()
            Get
                ' Gives back the stored array without copying it.
                Return Me.quoteDetailsField
            End Get
            Set
                Me.quoteDetailsField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCompoundInvoice
        Inherits TargetCompound
        
        ''' <summary>
        ''' Invoice header for the compound payload; the same invoice type is used by
        ''' TargetCreateInvoice above.
        ''' </summary>
        Private invoiceField As invoice
        
        ''' <summary>
        ''' Invoice lines carried with the header, typed as the same invoicedetail used by
        ''' TargetCreateInvoiceDetail.
        ''' </summary>
        Private invoiceDetailsField() As invoicedetail
        
        Public Property Invoice() As invoice
            Get
                Return Me.invoiceField
            End Get
            Set
                Me.invoiceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An InvoiceDetails wrapper of invoicedetail elements; Nothing entries are omitted, and a
        ''' Nothing array omits the wrapper entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property InvoiceDetails() As invoicedetail()
            Get
                ' Returns the live array reference held by this target.
                Return Me.invoiceDetailsField
            End Get
            Set
                Me.invoiceDetailsField = value
            End Set
        End Property
    End Class
    
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetCompoundDynamic
        Inherits TargetCompound
        
        ''' <summary>
        ''' Parent entity for the untyped compound form, held as a DynamicEntity so any entity kind
        ''' can be used.
        ''' </summary>
        Private entityField As DynamicEntity
        
        ''' <summary>
        ''' Child entities sent with the parent; each is a DynamicEntity, so parent and children
        ''' need not be a fixed pair of record types.
        ''' </summary>
        Private childEntitiesField() As DynamicEntity
        
        Public Property Entity() As DynamicEntity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper rules as the typed compounds: an array of four with one Nothing writes
        ''' three items inside ChildEntities.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property ChildEntities() As DynamicEntity()
            Get
                ' Plain read of the child array, Nothing if never assigned.
                Return Me.childEntitiesField
            End Get
            Set
                ' Replaces the array as a whole; no check ties the children to Entity.
                Me.childEntitiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract root for scheduling payloads; its XmlInclude entries list the subclasses
    ''' XmlSerializer may meet in a TargetSchedule-typed member, and a subclass missing from that
    ''' list cannot be serialized through the base type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetScheduleDynamic))>  _
    Public MustInherit Class TargetSchedule
    End Class
    
    ''' <summary>
    ''' Scheduling target for a service appointment, deriving from TargetSchedule rather than
    ''' TargetCreate, so it is accepted only where a schedule target is expected.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TargetScheduleServiceAppointment
        Inherits TargetSchedule
        
        ''' <summary>
        ''' Holds the serviceappointment to schedule; left as Nothing, no ServiceAppointment element
        ''' is written.
        ''' </summary>
        Private serviceAppointmentField As serviceappointment
        
        ''' <summary>
        ''' Element name ServiceAppointment comes from this property name.
        ''' </summary>
        Public Property ServiceAppointment() As serviceappointment
            Get
                ' Returns the stored record without creating a default.
                Return Me.serviceAppointmentField
            End Get
            Set
                ' Accepts any value with no validation; the last assignment wins.
                Me.serviceAppointmentField = value
            End Set
        End Property
    End Class
    
End Namespace

' Defines the XML-serializable shapes that carry a saved user query, plus typed wrappers for its
' numbers, state, status and key, in a CRM web-service schema namespace. TargetUpdate and
' BusinessEntity are empty abstract bases. Their XmlInclude lists tell XmlSerializer which
' concrete subtypes it may meet, so a base-typed member is written with an xsi:type naming the
' concrete class and read back as that class. TargetUpdateUserQuery wraps one userquery, and
' userquery holds the Lookup, Owner, CrmNumber, UserQueryStateInfo, Status and Key values as child
' elements. No type holds logic; which parts reach the XML is decided only by the serialization
' attributes and by which members are Nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOrganization)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateProductPriceLevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_SecondaryInstitutions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_ServcieCode)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_LawInterests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_InstalledProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateUserQuery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateActivityMimeAttachment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAnnotation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAnnualFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateBusinessUnit)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateBusinessUnitNewsArticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCampaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCompetitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateConstraintBasedGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContract)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContractDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateContractTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCustomerAddress)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCustomerOpportunityRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateCustomerRelationship)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDiscount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDiscountType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDisplayString)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateEquipment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateFax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateFixedMonthlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateIncidentResolution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateInvoiceDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateKbArticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateKbArticleComment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateKbArticleTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateMonthlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Attended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Attributes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Authored)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_CampaignHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Criteria)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_CrossSellSuggestions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_HCPContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Interests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Inventory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_NetDoc)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_PartRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_PartsUsed)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_PurchaseHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_SalesStage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_SiteContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Submitted)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_TimeTrack)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateNew_Trials)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOpportunityClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOpportunityProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateOrderClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePhoneCall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePluginType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdatePriceLevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuarterlyFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQueue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuoteClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateQuoteDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateRelationshipRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateRelationshipRoleMap)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateResourceSpec)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesLiterature)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesLiteratureItem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSalesOrderDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSavedQuery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSemiAnnualFiscalCalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateService)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSite)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSubject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateSystemUser)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateTeam)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateTerritory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateUoM)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetUpdateUoMSchedule))>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public MustInherit Class TargetUpdate
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetUpdateUserQuery
        Inherits TargetUpdate
        
        ''' <summary>
        ''' The wrapper's only payload, serialized as a child element named UserQuery. When it is
        ''' left Nothing, XmlSerializer omits the element, so the wrapper then carries no entity at
        ''' all.
        ''' </summary>
        Private userQueryField As userquery
        
        '''<remarks/>
        Public Property UserQuery() As userquery
            Get
                ' Returns the stored userquery instance itself. Changes made to the returned
                ' object show through this wrapper without setting it again.
                Return Me.userQueryField
            End Get
            Set
                ' Nothing is checked here. Assigning Nothing is accepted, and so is an instance
                ' held elsewhere, in which case both holders share the same userquery.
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
    Partial Public Class userquery
        Inherits BusinessEntity
        
        ''' <summary>
        ''' Backing store for columnsetxml. No member of this class has an XML attribute, so
        ''' XmlSerializer writes each public property as a child element of the same lowercase name,
        ''' and a Nothing value produces no element; a caller therefore sends only the members it
        ''' has set. userquery also appears in BusinessEntity's XmlInclude list, which is what lets
        ''' it travel through members typed as BusinessEntity.
        ''' </summary>
        Private columnsetxmlField As String
        
        ''' <summary>
        ''' Lookup adds no members to CrmReference. createdby therefore differs from ownerid only in
        ''' the declared type the serializer records for the element.
        ''' </summary>
        Private createdbyField As Lookup
        
        ''' <summary>
        ''' CrmDateTime is a class, so leaving this Nothing keeps the element out of the output.
        ''' This class never fills it in itself; it only stores what it is given.
        ''' </summary>
        Private createdonField As CrmDateTime
        
        ''' <summary>
        ''' Free text. The serializer escapes markup characters in it when writing and restores them
        ''' when reading, so any string round-trips.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Holds the query definition as a plain string, not as an XML subtree. When serialized,
        ''' angle brackets are escaped, so a value of &lt;fetch/&gt; travels as
        ''' &amp;lt;fetch/&amp;gt; text and reads back unchanged. Nothing here checks that the
        ''' string is well-formed.
        ''' </summary>
        Private fetchxmlField As String
        
        ''' <summary>
        ''' Layout definition, kept as an escaped string in the same way as fetchxml. Nothing links
        ''' the two fields, so changing one leaves the other as it was.
        ''' </summary>
        Private layoutxmlField As String
        
        ''' <summary>
        ''' Same Lookup shape as createdby. The value is only carried, and like the other audit
        ''' members it is never set by this class.
        ''' </summary>
        Private modifiedbyField As Lookup
        
        ''' <summary>
        ''' Second timestamp, paired with modifiedby the way createdon pairs with createdby. A
        ''' Nothing value keeps it out of the serialized element list.
        ''' </summary>
        Private modifiedonField As CrmDateTime
        
        ''' <summary>
        ''' Display name of the query. An empty string is still written as an empty element, whereas
        ''' Nothing is left out, so the two values differ in the XML.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Typed as Owner rather than Lookup. Both derive from CrmReference without adding members,
        ''' so the separate class only changes the XML type the serializer associates with this
        ''' element.
        ''' </summary>
        Private owneridField As Owner
        
        ''' <summary>
        ''' Another Lookup. It is stored and returned exactly as given and is omitted from the XML
        ''' while Nothing.
        ''' </summary>
        Private owningbusinessunitField As Lookup
        
        ''' <summary>
        ''' Wrapped in CrmNumber rather than a bare Integer, so the element can carry an IsNull flag
        ''' and a formatted text besides the number. See CrmNumber for when those attributes are
        ''' emitted.
        ''' </summary>
        Private querytypeField As CrmNumber
        
        ''' <summary>
        ''' Kept as a string, not a number. Whatever type code the caller supplies is sent as
        ''' element text without conversion or validation.
        ''' </summary>
        Private returnedtypecodeField As String
        
        ''' <summary>
        ''' The state uses its own wrapper whose Value is a UserQueryState enum, while statuscode
        ''' uses the integer Status. The two are independent fields, and nothing in this class keeps
        ''' them consistent with each other.
        ''' </summary>
        Private statecodeField As UserQueryStateInfo
        
        ''' <summary>
        ''' Integer status wrapper with an optional IsNull attribute and a name attribute. Its Value
        ''' is 0 until assigned.
        ''' </summary>
        Private statuscodeField As Status
        
        ''' <summary>
        ''' Identifier of the query, with its Guid wrapped in Key. Key is a class, so an unset
        ''' identifier is Nothing and is left out of the serialized output.
        ''' </summary>
        Private userqueryidField As Key
        
        '''<remarks/>
        Public Property columnsetxml() As String
            Get
                Return Me.columnsetxmlField
            End Get
            Set
                Me.columnsetxmlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdby() As Lookup
            Get
                ' Returns the held Lookup reference. Editing the result edits this entity's
                ' createdby directly.
                Return Me.createdbyField
            End Get
            Set
                Me.createdbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdon() As CrmDateTime
            Get
                Return Me.createdonField
            End Get
            Set
                Me.createdonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fetchxml() As String
            Get
                ' Returns the definition string exactly as last stored; no parsing or normalising
                ' takes place.
                Return Me.fetchxmlField
            End Get
            Set
                ' Any string is accepted. Nothing clears the definition and removes the fetchxml
                ' element from the next serialized payload.
                Me.fetchxmlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property layoutxml() As String
            Get
                Return Me.layoutxmlField
            End Get
            Set
                Me.layoutxmlField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedby() As Lookup
            Get
                Return Me.modifiedbyField
            End Get
            Set
                Me.modifiedbyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property modifiedon() As CrmDateTime
            Get
                Return Me.modifiedonField
            End Get
            Set
                Me.modifiedonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ownerid() As Owner
            Get
                ' Returns the Owner instance held, not a copy. Changing it changes this entity's
                ' owner.
                Return Me.owneridField
            End Get
            Set
                Me.owneridField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owningbusinessunit() As Lookup
            Get
                Return Me.owningbusinessunitField
            End Get
            Set
                Me.owningbusinessunitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property querytype() As CrmNumber
            Get
                ' Returns the shared CrmNumber instance. Setting Value or IsNull on the result
                ' changes this entity without reassigning querytype.
                Return Me.querytypeField
            End Get
            Set
                Me.querytypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnedtypecode() As String
            Get
                Return Me.returnedtypecodeField
            End Get
            Set
                Me.returnedtypecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statecode() As UserQueryStateInfo
            Get
                Return Me.statecodeField
            End Get
            Set
                ' Replaces the whole state wrapper. When an instance is already assigned, setting
                ' its Value changes the state as well, because that instance is the one held here.
                Me.statecodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property statuscode() As Status
            Get
                Return Me.statuscodeField
            End Get
            Set
                Me.statuscodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userqueryid() As Key
            Get
                Return Me.userqueryidField
            End Get
            Set
                ' Replaces the Key object. Assigning Nothing makes the next serialization send no
                ' userqueryid element.
                Me.userqueryidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class Lookup
        Inherits CrmReference
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class Owner
        Inherits CrmReference
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class Customer
        Inherits CrmReference
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class CrmNumber
        
        ''' <summary>
        ''' The null flag. As an attribute, it is written only when IsNullSpecified is True. This
        ''' follows the XmlSerializer convention: a Boolean member named with the Specified suffix
        ''' controls whether the member it names is emitted.
        ''' </summary>
        Private isNullField As Boolean
        
        ''' <summary>
        ''' Presence switch for IsNull. Because it is XmlIgnore, it never appears in the XML. On
        ''' reading, the serializer sets it True when an IsNull attribute was present and leaves it
        ''' False otherwise, which separates an explicit false from a missing attribute.
        ''' </summary>
        Private isNullFieldSpecified As Boolean
        
        ''' <summary>
        ''' Display text that can accompany the number, written as an attribute. A Nothing value
        ''' omits the attribute.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' The number itself, written as the element's text. An Integer cannot be null, so a new
        ''' instance holds 0. A null number has to be expressed with the IsNull pair, because 0 is a
        ''' real value.
        ''' </summary>
        Private valueField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property IsNull() As Boolean
            Get
                ' Returns the stored flag whatever IsNullSpecified says. Reading False therefore
                ' does not show whether the attribute was present.
                Return Me.isNullField
            End Get
            Set
                Me.isNullField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set
                ' A caller that wants IsNull written must set this to True. Setting IsNull alone
                ' leaves the attribute out of the XML.
                Me.isNullFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Integer
            Get
                ' Worked example: with Value 5, formattedvalue Nothing and IsNullSpecified False,
                ' a querytype member serializes as an element whose only content is the text 5.
                ' Setting IsNull and IsNullSpecified both True adds an IsNull attribute of true,
                ' and the text 5 is still written.
                Return Me.valueField
            End Get
            Set
                ' The integer is stored without a range check. Every Integer value is allowed, and
                ' it is written as its decimal text.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class UserQueryStateInfo
        
        ''' <summary>
        ''' Display text for the state, emitted as an attribute. It is omitted when Nothing.
        ''' </summary>
        Private formattedvalueField As String
        
        ''' <summary>
        ''' The state as a UserQueryState enum, written as element text using the enum's XML name
        ''' for the member. There is no IsNull pair, so the text is always present, and a new
        ''' instance carries the enum's zero value.
        ''' </summary>
        Private valueField As UserQueryState
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property formattedvalue() As String
            Get
                Return Me.formattedvalueField
            End Get
            Set
                Me.formattedvalueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As UserQueryState
            Get
                ' Returns the enum value held. Reading it never fails, because an enum field
                ' always has some value.
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class Status
        
        ''' <summary>
        ''' Status mirrors CrmNumber's layout. The same IsNull and IsNullSpecified pair decides
        ''' whether a null flag is emitted.
        ''' </summary>
        Private isNullField As Boolean
        
        ''' <summary>
        ''' Kept out of the XML by XmlIgnore on its property. The serializer sets it on read when
        ''' the IsNull attribute exists.
        ''' </summary>
        Private isNullFieldSpecified As Boolean
        
        ''' <summary>
        ''' Label for the status, sent as a name attribute where CrmNumber uses formattedvalue.
        ''' Nothing omits it.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Integer status code written as element text. It defaults to 0, so an unassigned Status
        ''' still sends 0 unless the IsNull pair marks it as null.
        ''' </summary>
        Private valueField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property IsNull() As Boolean
            Get
                ' Returns the flag as stored. Its meaning on the wire depends on IsNullSpecified,
                ' as with CrmNumber.
                Return Me.isNullField
            End Get
            Set
                Me.isNullField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsNullSpecified() As Boolean
            Get
                Return Me.isNullFieldSpecified
            End Get
            Set
                Me.isNullFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' Stores the label only. Nothing ties it to Value, so the two can disagree.
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Integer
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class Key
        
        ''' <summary>
        ''' The only content of Key, written as element text in the Guid's standard hyphenated
        ''' hexadecimal form and parsed back from that form on read. Text that is not a valid Guid
        ''' makes deserialization fail.
        ''' </summary>
        Private valueField As Guid
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As Guid
            Get
                ' Guid is a value type, so this returns a copy of the identifier. Changing the
                ' copy does not affect the Key.
                Return Me.valueField
            End Get
            Set
                ' Key has no null flag. An entity that should carry no identifier has to leave its
                ' Key member Nothing instead of assigning some Guid here.
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(savedquery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(salesorderdetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(template)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_servciecode)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_secondaryinstitutions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(wfprocessinstance)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(account)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(activitymimeattachment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(activityparty)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(activitypointer)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(annotation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(annualfiscalcalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(appointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(bulkoperation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(bulkoperationlog)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(businessunit)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(businessunitnewsarticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(calendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(calendarrule)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(campaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(campaignactivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(campaignactivityitem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(campaignitem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(campaignresponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(competitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(constraintbasedgroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(contact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(contract)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(contractdetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(contracttemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(customeraddress)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(customeropportunityrole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(customerrelationship)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(discount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(discounttype)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(displaystring)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DynamicEntity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(email)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(equipment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(fax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(fixedmonthlyfiscalcalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(incident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(incidentresolution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(invoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(invoicedetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kbarticle)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kbarticlecomment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kbarticletemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(lead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(letter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(license)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(list)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(listmember)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(monthlyfiscalcalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_attended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_attributes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_authored)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_campaignhistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_criteria)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_crosssellsuggestions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_hcpcontact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_installedproduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_interests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_inventory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_lawinterests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_netdoc)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_partrequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_partsused)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_purchasehistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_salesstage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_sitecontact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_submitted)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_timetrack)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(new_trials)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(opportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(opportunityclose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(opportunityproduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(orderclose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(organization)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(phonecall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(plugintype)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pricelevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(privilege)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(product)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(productpricelevel)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(quarterlyfiscalcalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queueitem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(quote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(quoteclose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(quotedetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(relationshiprole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(relationshiprolemap)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(resource)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(resourcegroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(resourcespec)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(role)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(salesliterature)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(salesliteratureitem)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(salesorder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(semiannualfiscalcalendar)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(service)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(serviceappointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(subject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(systemuser)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(task)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(team)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(territory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(uom)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(uomschedule)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(userquery)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(usersettings)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(wfprocess))>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public MustInherit Class BusinessEntity
    End Class
End Namespace

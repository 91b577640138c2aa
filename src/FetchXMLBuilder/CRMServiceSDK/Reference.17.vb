Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' The serializer names this type after the class, because XmlType sets only the namespace.
    ''' Where a TargetCreate is expected, the element carries xsi:type
    ''' "TargetCreateSalesLiteratureItem" in the namespace given here. Renaming the class or
    ''' changing the namespace string changes what goes on the wire, and the service will no longer
    ''' recognise the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSalesLiteratureItem
        Inherits TargetCreate
        
        ''' <summary>
        ''' The Serializable attribute makes runtime serialization copy this private field.
        ''' XmlSerializer does not touch the field and reads and writes through the public property.
        ''' </summary>
        Private salesLiteratureItemField As salesliteratureitem
        
        ''' <summary>
        ''' The property name becomes the child element name, so a request looks like the
        ''' TargetCreateSalesLiteratureItem element wrapping one SalesLiteratureItem element.
        ''' Renaming the property renames that element.
        ''' </summary>
        Public Property SalesLiteratureItem() As salesliteratureitem
            Get
                ' Returns the stored reference itself, so changes a caller makes to the returned
                ' record show up in this request.
                Return Me.salesLiteratureItemField
            End Get
            Set
                ' Stores the value with no check; Nothing is accepted and simply clears the
                ' record.
                Me.salesLiteratureItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the class above. The wire type name is TargetCreateSalesLiterature, and the
    ''' record goes in a SalesLiterature element. It is a separate type from
    ''' TargetCreateSalesLiteratureItem, so each kind of record needs its own wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateSalesLiterature
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the single salesliterature record for this request. No constructor assigns it, so
        ''' it starts as Nothing, and a freshly created wrapper serializes with no SalesLiterature
        ''' child until the property is set.
        ''' </summary>
        Private salesLiteratureField As salesliterature
        
        ''' <summary>
        ''' XmlSerializer writes this member only because it is a public property with both Get and
        ''' Set. For a non-collection type like this one, removing the setter makes the serializer
        ''' skip the property, and the record quietly drops out of the request.
        ''' </summary>
        Public Property SalesLiterature() As salesliterature
            Get
                ' Hands back the stored object itself rather than a copy. If two wrappers are
                ' given the same record, they share it, and edits made through either wrapper
                ' appear in both.
                Return Me.salesLiteratureField
            End Get
            Set
                ' A second assignment replaces the first record outright. There is no list here,
                ' so only the last value set goes into the request.
                Me.salesLiteratureField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateRole, and the record element is Role.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateRole
        Inherits TargetCreate
        
        ''' <summary>
        ''' Binary runtime serialization stores this private field under its name. Renaming it stops
        ''' previously saved binary streams from loading back into this type, even though the XML
        ''' output stays the same.
        ''' </summary>
        Private roleField As role
        
        ''' <summary>
        ''' When a response is read, XmlSerializer creates the wrapper through its implicit
        ''' parameterless constructor and then calls this setter with the parsed Role element.
        ''' Adding a constructor that takes parameters, without also keeping a parameterless one,
        ''' would stop deserialization of this type.
        ''' </summary>
        Public Property Role() As role
            Get
                ' Returns Nothing until a role has been assigned or read from XML.
                Return Me.roleField
            End Get
            Set
                ' Nothing is validated here. A role object whose own fields are all empty is still
                ' stored, and it is still written out as a Role element.
                Me.roleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateResourceSpec, and the record element is ResourceSpec.
    ''' DesignerCategory("code") makes design tools open the class as plain code instead of a design
    ''' surface. DebuggerStepThrough makes the debugger step over these accessors rather than into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateResourceSpec
        Inherits TargetCreate
        
        ''' <summary>
        ''' Only this field carries data, so the whole serialized body of the wrapper is at most one
        ''' ResourceSpec element.
        ''' </summary>
        Private resourceSpecField As resourcespec
        
        ''' <summary>
        ''' The property type resourcespec is the record class. The property name ResourceSpec, and
        ''' not the type name, sets the element name, so both names must stay as they are for the
        ''' output to stay the same.
        ''' </summary>
        Public Property ResourceSpec() As resourcespec
            Get
                ' Reads the field directly, with no lazy creation. A caller must assign a
                ' resourcespec before writing into it, or the caller's own access to its members
                ' fails on Nothing.
                Return Me.resourceSpecField
            End Get
            Set
                ' Assigning Nothing clears the record. On the next serialization the ResourceSpec
                ' element is then left out.
                Me.resourceSpecField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateRelationshipRoleMap, and the record element is
    ''' RelationshipRoleMap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateRelationshipRoleMap
        Inherits TargetCreate
        
        ''' <summary>
        ''' Stores the relationshiprolemap record. It shares no state with
        ''' TargetCreateRelationshipRole, even though the two names overlap.
        ''' </summary>
        Private relationshipRoleMapField As relationshiprolemap
        
        ''' <summary>
        ''' Because the class inherits TargetCreate, an instance can be passed wherever a
        ''' TargetCreate is taken. The runtime class, not the declared type, decides which wrapper
        ''' is written. XmlSerializer accepts it there only if this derived type is known to the
        ''' serializer; otherwise serialization throws an InvalidOperationException.
        ''' </summary>
        Public Property RelationshipRoleMap() As relationshiprolemap
            Get
                ' The serializer calls this getter when writing. If it returns Nothing, no child
                ' element is produced.
                Return Me.relationshipRoleMapField
            End Get
            Set
                ' Plain field store. Reads and writes are not synchronized, so code that shares
                ' one wrapper across threads has to coordinate its own access.
                Me.relationshipRoleMapField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateRelationshipRole, and the record element is
    ''' RelationshipRole. This type is distinct from TargetCreateRelationshipRoleMap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateRelationshipRole
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a relationshiprole record. The field is the only state the class adds to
        ''' TargetCreate.
        ''' </summary>
        Private relationshipRoleField As relationshiprole
        
        ''' <summary>
        ''' The element name RelationshipRole comes from this property name. Renaming the property
        ''' changes the XML even when the record class stays the same.
        ''' </summary>
        Public Property RelationshipRole() As relationshiprole
            Get
                ' Returns the live reference, so a caller can fill in the record after attaching
                ' it, and the filled values are still sent.
                Return Me.relationshipRoleField
            End Get
            Set
                ' Example: w.RelationshipRole = a, then w.RelationshipRole = b; serializing w
                ' writes only b, and a is no longer reachable from w.
                Me.relationshipRoleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetCreateQuoteDetail, TargetCreateQuoteClose and TargetCreateQuote are three unrelated
    ''' wrappers. Setting one never fills another, so each record is sent in its own request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateQuoteDetail
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one quotedetail record. A quote with several detail lines needs one
        ''' TargetCreateQuoteDetail per line, because this field holds only a single record.
        ''' </summary>
        Private quoteDetailField As quotedetail
        
        ''' <summary>
        ''' The property name QuoteDetail becomes the child element name.
        ''' </summary>
        Public Property QuoteDetail() As quotedetail
            Get
                ' Returns Nothing until set.
                Return Me.quoteDetailField
            End Get
            Set
                ' Stores the reference as given, without copying it.
                Me.quoteDetailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateQuoteClose, and the record element is QuoteClose.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateQuoteClose
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the quoteclose record. A quote record placed in TargetCreateQuote is not seen
        ''' here.
        ''' </summary>
        Private quoteCloseField As quoteclose
        
        ''' <summary>
        ''' Read and written by XmlSerializer through Get and Set. Binary serialization instead
        ''' copies the private field above.
        ''' </summary>
        Public Property QuoteClose() As quoteclose
            Get
                ' Returns the stored record or Nothing.
                Return Me.quoteCloseField
            End Get
            Set
                ' Replaces any earlier record.
                Me.quoteCloseField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateQuote
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the quote record. It starts as Nothing because nothing in the class initializes
        ''' it.
        ''' </summary>
        Private quoteField As quote
        
        ''' <summary>
        ''' The record element is Quote, and the class carries only this one record.
        ''' </summary>
        Public Property Quote() As quote
            Get
                ' Returns the shared reference. Changes made to the quote after it is set are
                ' still part of the request.
                Return Me.quoteField
            End Get
            Set
                ' Accepts Nothing and any quote instance without checks.
                Me.quoteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateQueue, and the record element is Queue.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateQueue
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one queue record. The field name matters only to binary serialization;
        ''' XmlSerializer ignores it.
        ''' </summary>
        Private queueField As queue
        
        ''' <summary>
        ''' The property name Queue becomes the element name. It matches the record class name
        ''' except for case, and Visual Basic resolves the two names by context.
        ''' </summary>
        Public Property Queue() As queue
            Get
                ' Returns Nothing when no queue has been set, and the Queue element is then left
                ' out.
                Return Me.queueField
            End Get
            Set
                ' Last assignment wins.
                Me.queueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateQuarterlyFiscalCalendar, and the record element is
    ''' QuarterlyFiscalCalendar.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateQuarterlyFiscalCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the quarterlyfiscalcalendar record only. A monthly calendar has to go through its
        ''' own wrapper.
        ''' </summary>
        Private quarterlyFiscalCalendarField As quarterlyfiscalcalendar
        
        ''' <summary>
        ''' A public read-write property, so XmlSerializer includes it in both directions.
        ''' </summary>
        Public Property QuarterlyFiscalCalendar() As quarterlyfiscalcalendar
            Get
                ' Direct field read.
                Return Me.quarterlyFiscalCalendarField
            End Get
            Set
                ' Direct field write, with no range or content checks on the calendar.
                Me.quarterlyFiscalCalendarField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetCreateProductPriceLevel and TargetCreatePriceLevel are distinct wire types, each
    ''' holding a single record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateProductPriceLevel
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a productpricelevel record. This is not the pricelevel record held by
        ''' TargetCreatePriceLevel.
        ''' </summary>
        Private productPriceLevelField As productpricelevel
        
        ''' <summary>
        ''' The element name ProductPriceLevel is taken from this property.
        ''' </summary>
        Public Property ProductPriceLevel() As productpricelevel
            Get
                ' Returns the record reference as stored.
                Return Me.productPriceLevelField
            End Get
            Set
                ' Stores the record without validation.
                Me.productPriceLevelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreatePriceLevel, and the record element is PriceLevel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreatePriceLevel
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the pricelevel record, or Nothing before the first assignment.
        ''' </summary>
        Private priceLevelField As pricelevel
        
        ''' <summary>
        ''' Renaming this property renames the PriceLevel element that the service receives.
        ''' </summary>
        Public Property PriceLevel() As pricelevel
            Get
                ' Getter used by the serializer on write and by callers on read.
                Return Me.priceLevelField
            End Get
            Set
                ' Setter used by the serializer when it reads a PriceLevel element from XML.
                Me.priceLevelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreatePluginType, and the record element is PluginType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreatePluginType
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a single plugintype record.
        ''' </summary>
        Private pluginTypeField As plugintype
        
        ''' <summary>
        ''' The property name PluginType, not the field or type name, decides the element name.
        ''' </summary>
        Public Property PluginType() As plugintype
            Get
                ' Returns Nothing until a value is given.
                Return Me.pluginTypeField
            End Get
            Set
                ' Overwrites any previous plugintype.
                Me.pluginTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreatePhoneCall, and the record element is PhoneCall.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreatePhoneCall
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one phonecall record. The field's private name does not appear in the XML.
        ''' </summary>
        Private phoneCallField As phonecall
        
        ''' <summary>
        ''' When serialized, this property yields a PhoneCall element inside the wrapper, or no
        ''' element at all when it is Nothing.
        ''' </summary>
        Public Property PhoneCall() As phonecall
            Get
                ' Shared reference, not a copy.
                Return Me.phoneCallField
            End Get
            Set
                ' Unchecked assignment.
                Me.phoneCallField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetCreateOpportunityClose and TargetCreateOpportunity are distinct wire types, each
    ''' holding a single record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateOpportunityClose
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the opportunityclose record. It is independent of any record in
        ''' TargetCreateOpportunity.
        ''' </summary>
        Private opportunityCloseField As opportunityclose
        
        ''' <summary>
        ''' The element is named OpportunityClose after this property.
        ''' </summary>
        Public Property OpportunityClose() As opportunityclose
            Get
                ' Returns the record or Nothing.
                Return Me.opportunityCloseField
            End Get
            Set
                ' Replaces the record.
                Me.opportunityCloseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateOpportunity, and the record element is Opportunity.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateOpportunity
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one opportunity record, initially Nothing.
        ''' </summary>
        Private opportunityField As opportunity
        
        ''' <summary>
        ''' Public get and set are both needed for XmlSerializer to write and read this element.
        ''' </summary>
        Public Property Opportunity() As opportunity
            Get
                ' Returns the stored reference.
                Return Me.opportunityField
            End Get
            Set
                ' Stores the reference without copying.
                Me.opportunityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The class and property names here keep their underscore and casing exactly as written, and
    ''' the serializer emits them that way. The wire type name is TargetCreateNew_Trials, and the
    ''' record element is New_Trials.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Trials
        Inherits TargetCreate
        
        ''' <summary>
        ''' The field type new_trials differs from the property name only in case. Visual Basic
        ''' ignores case, so the two names are only told apart by where they appear.
        ''' </summary>
        Private new_TrialsField As new_trials
        
        ''' <summary>
        ''' The element name New_Trials comes from this property, with its underscore and casing
        ''' kept as written.
        ''' </summary>
        Public Property New_Trials() As new_trials
            Get
                ' Returns Nothing until a record is set.
                Return Me.new_TrialsField
            End Get
            Set
                ' Setting Nothing drops the New_Trials element from the output.
                Me.new_TrialsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_SiteContact, and the record element is
    ''' New_SiteContact. This type is separate from TargetCreateNew_Site.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_SiteContact
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a new_sitecontact record. It holds no new_site record.
        ''' </summary>
        Private new_SiteContactField As new_sitecontact
        
        ''' <summary>
        ''' The property name sets the element name exactly, underscore included.
        ''' </summary>
        Public Property New_SiteContact() As new_sitecontact
            Get
                ' Direct field read.
                Return Me.new_SiteContactField
            End Get
            Set
                ' Direct field write.
                Me.new_SiteContactField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_Site, and the record element is New_Site.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Site
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the new_site record.
        ''' </summary>
        Private new_SiteField As new_site
        
        ''' <summary>
        ''' Renaming this property changes the New_Site element name on the wire.
        ''' </summary>
        Public Property New_Site() As new_site
            Get
                ' Returns the shared reference.
                Return Me.new_SiteField
            End Get
            Set
                ' Unchecked assignment; last value wins.
                Me.new_SiteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The serializer emits the wire type name TargetCreateNew_ServcieCode and the element name
    ''' New_ServcieCode exactly as spelled. Any change to the spelling here must also appear in the
    ''' service schema, or the request will not match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_ServcieCode
        Inherits TargetCreate
        
        ''' <summary>
        ''' The field type new_servciecode keeps the same spelling as the property.
        ''' </summary>
        Private new_ServcieCodeField As new_servciecode
        
        ''' <summary>
        ''' The element name keeps the same spelling as the class and field type, so all three
        ''' change together or not at all.
        ''' </summary>
        Public Property New_ServcieCode() As new_servciecode
            Get
                ' Returns Nothing before assignment.
                Return Me.new_ServcieCodeField
            End Get
            Set
                ' Stores whatever is given, Nothing included.
                Me.new_ServcieCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_PurchaseHistory, and the record element is
    ''' New_PurchaseHistory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_PurchaseHistory
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_purchasehistory record. A list of purchases needs one wrapper per record.
        ''' </summary>
        Private new_PurchaseHistoryField As new_purchasehistory
        
        ''' <summary>
        ''' XmlSerializer writes the record under this property's name.
        ''' </summary>
        Public Property New_PurchaseHistory() As new_purchasehistory
            Get
                ' Returns the stored record or Nothing.
                Return Me.new_PurchaseHistoryField
            End Get
            Set
                ' Replaces any earlier record.
                Me.new_PurchaseHistoryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_PartsUsed, and the record element is New_PartsUsed. It
    ''' is distinct from TargetCreateNew_PartRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_PartsUsed
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a single new_partsused record, despite the plural name.
        ''' </summary>
        Private new_PartsUsedField As new_partsused
        
        ''' <summary>
        ''' The element name comes from this property.
        ''' </summary>
        Public Property New_PartsUsed() As new_partsused
            Get
                ' Direct read.
                Return Me.new_PartsUsedField
            End Get
            Set
                ' Direct write.
                Me.new_PartsUsedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_PartRequest, and the record element is
    ''' New_PartRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_PartRequest
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_partrequest record.
        ''' </summary>
        Private new_PartRequestField As new_partrequest
        
        ''' <summary>
        ''' A public read-write property, so it is serialized in both directions.
        ''' </summary>
        Public Property New_PartRequest() As new_partrequest
            Get
                ' Returns Nothing until set.
                Return Me.new_PartRequestField
            End Get
            Set
                ' Unchecked assignment.
                Me.new_PartRequestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_NetDoc, and the record element is New_NetDoc.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_NetDoc
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the new_netdoc record.
        ''' </summary>
        Private new_NetDocField As new_netdoc
        
        ''' <summary>
        ''' Renaming the property renames the element.
        ''' </summary>
        Public Property New_NetDoc() As new_netdoc
            Get
                ' Shared reference, not a copy.
                Return Me.new_NetDocField
            End Get
            Set
                ' Last assignment wins.
                Me.new_NetDocField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_LawInterests. It is separate from
    ''' TargetCreateNew_Interests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_LawInterests
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_lawinterests record. A new_interests record cannot be placed here, because
        ''' the field type differs.
        ''' </summary>
        Private new_LawInterestsField As new_lawinterests
        
        ''' <summary>
        ''' The element name New_LawInterests comes from this property.
        ''' </summary>
        Public Property New_LawInterests() As new_lawinterests
            Get
                ' Returns the stored record or Nothing.
                Return Me.new_LawInterestsField
            End Get
            Set
                ' Replaces the record without checks.
                Me.new_LawInterestsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_Inventory, and the record element is New_Inventory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Inventory
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_inventory record.
        ''' </summary>
        Private new_InventoryField As new_inventory
        
        ''' <summary>
        ''' Public get and set are both needed for XML round-tripping.
        ''' </summary>
        Public Property New_Inventory() As new_inventory
            Get
                ' Direct read.
                Return Me.new_InventoryField
            End Get
            Set
                ' Direct write.
                Me.new_InventoryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_Interests, and the record element is New_Interests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Interests
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a single new_interests record.
        ''' </summary>
        Private new_InterestsField As new_interests
        
        ''' <summary>
        ''' The element name is taken from this property.
        ''' </summary>
        Public Property New_Interests() As new_interests
            Get
                ' Returns Nothing until set.
                Return Me.new_InterestsField
            End Get
            Set
                ' Stores the reference as given.
                Me.new_InterestsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_InstalledProduct, and the record element is
    ''' New_InstalledProduct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_InstalledProduct
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_installedproduct record.
        ''' </summary>
        Private new_InstalledProductField As new_installedproduct
        
        ''' <summary>
        ''' The property name sets the element name exactly.
        ''' </summary>
        Public Property New_InstalledProduct() As new_installedproduct
            Get
                ' Shared reference.
                Return Me.new_InstalledProductField
            End Get
            Set
                ' Last assignment wins.
                Me.new_InstalledProductField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_HCPContact. The capitals in HCP are part of the
    ''' emitted name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_HCPContact
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the new_hcpcontact record. Its type name is all lower case, while the property
        ''' keeps the capitals.
        ''' </summary>
        Private new_HCPContactField As new_hcpcontact
        
        ''' <summary>
        ''' The element is emitted as New_HCPContact with the capitals intact.
        ''' </summary>
        Public Property New_HCPContact() As new_hcpcontact
            Get
                ' Returns Nothing until set.
                Return Me.new_HCPContactField
            End Get
            Set
                ' Unchecked assignment.
                Me.new_HCPContactField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_CrossSellSuggestions, and the record element is
    ''' New_CrossSellSuggestions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_CrossSellSuggestions
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_crosssellsuggestions record, despite the plural name.
        ''' </summary>
        Private new_CrossSellSuggestionsField As new_crosssellsuggestions
        
        ''' <summary>
        ''' The element name comes from this property.
        ''' </summary>
        Public Property New_CrossSellSuggestions() As new_crosssellsuggestions
            Get
                ' Direct read.
                Return Me.new_CrossSellSuggestionsField
            End Get
            Set
                ' Direct write.
                Me.new_CrossSellSuggestionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_Criteria, and the record element is New_Criteria.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Criteria
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the new_criteria record.
        ''' </summary>
        Private new_CriteriaField As new_criteria
        
        ''' <summary>
        ''' A public read-write property, so XmlSerializer handles it both ways.
        ''' </summary>
        Public Property New_Criteria() As new_criteria
            Get
                ' Returns the stored record or Nothing.
                Return Me.new_CriteriaField
            End Get
            Set
                ' Replaces any earlier record.
                Me.new_CriteriaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_CampaignHistory, and the record element is
    ''' New_CampaignHistory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_CampaignHistory
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds one new_campaignhistory record.
        ''' </summary>
        Private new_CampaignHistoryField As new_campaignhistory
        
        ''' <summary>
        ''' Renaming the property changes the element name.
        ''' </summary>
        Public Property New_CampaignHistory() As new_campaignhistory
            Get
                ' Shared reference, not a copy.
                Return Me.new_CampaignHistoryField
            End Get
            Set
                ' Stores the value without checks.
                Me.new_CampaignHistoryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_Authored, and the record element is New_Authored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Authored
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the new_authored record.
        ''' </summary>
        Private new_AuthoredField As new_authored
        
        ''' <summary>
        ''' The element name is taken from this property.
        ''' </summary>
        Public Property New_Authored() As new_authored
            Get
                ' Returns Nothing until set.
                Return Me.new_AuthoredField
            End Get
            Set
                ' Last assignment wins.
                Me.new_AuthoredField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetCreateNew_Attributes and TargetCreateNew_Attended are separate wire types despite the
    ''' similar names. Mixing them up sends the record under the wrong type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Attributes
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds a new_attributes record. The field type keeps it from holding a new_attended
        ''' record.
        ''' </summary>
        Private new_AttributesField As new_attributes
        
        ''' <summary>
        ''' The element is emitted as New_Attributes.
        ''' </summary>
        Public Property New_Attributes() As new_attributes
            Get
                ' Direct read.
                Return Me.new_AttributesField
            End Get
            Set
                ' Direct write.
                Me.new_AttributesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateNew_Attended, and the record element is New_Attended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateNew_Attended
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the new_attended record.
        ''' </summary>
        Private new_AttendedField As new_attended
        
        ''' <summary>
        ''' The element name New_Attended comes from this property.
        ''' </summary>
        Public Property New_Attended() As new_attended
            Get
                ' Returns the stored record or Nothing.
                Return Me.new_AttendedField
            End Get
            Set
                ' Unchecked assignment.
                Me.new_AttendedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The wire type name is TargetCreateMonthlyFiscalCalendar. It is distinct from
    ''' TargetCreateQuarterlyFiscalCalendar, and each holds only its own calendar record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetCreateMonthlyFiscalCalendar
        Inherits TargetCreate
        
        ''' <summary>
        ''' Holds the monthlyfiscalcalendar record, initially Nothing.
        ''' </summary>
        Private monthlyFiscalCalendarField As monthlyfiscalcalendar
        
        ''' <summary>
        ''' When this holds Nothing, the MonthlyFiscalCalendar element is omitted, as with every
        ''' wrapper in this file.
        ''' </summary>
        Public Property MonthlyFiscalCalendar() As monthlyfiscalcalendar
            Get
                ' Returns the shared reference.
                Return Me.monthlyFiscalCalendarField
            End Get
            Set
                ' Replaces the record; assigning Nothing removes it from the next request.
                Me.monthlyFiscalCalendarField = value
            End Set
        End Property
    End Class
    
End Namespace

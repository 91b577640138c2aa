' Defines the XML message types for one web service namespace. TargetScheduleDynamic and
' TargetScheduleAppointment extend TargetSchedule with one payload each: a DynamicEntity or an
' appointment. TargetOwned is a MustInherit base with no members, and each of its subclasses
' carries only an EntityId Guid. Wherever a member is declared as TargetOwned, an instance of one
' concrete subclass goes in its place. XmlSerializer writes that instance with an xsi:type naming
' the subclass, which works only because TargetOwned registers every subclass with XmlInclude. No
' type holds logic or shared state, and each property reads and writes its own private field
' directly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Xml

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' Adds to TargetSchedule one slot, Entity. XmlTypeAttribute places the XML type in the service
    ''' namespace shown, and the serializer reads and writes its child elements there, so a
    ''' different namespace would produce XML the receiving side does not match.
    ''' SerializableAttribute also allows runtime serialization. DesignerCategory("code") makes
    ''' Visual Studio open the class as code, and DebuggerStepThrough makes the debugger pass over
    ''' these accessors when stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetScheduleDynamic
        Inherits TargetSchedule
        
        ''' <summary>
        ''' Private, so XmlSerializer ignores it and works through the Entity property instead.
        ''' Runtime serialization records it by this field name, so renaming it breaks data saved
        ''' that way.
        ''' </summary>
        Private entityField As DynamicEntity
        
        ''' <summary>
        ''' Serialized as an Entity child element. When the value is Nothing, XmlSerializer leaves
        ''' the element out by default rather than writing an empty one, so a reader must cope with
        ''' it being absent.
        ''' </summary>
        Public Property Entity() As DynamicEntity
            Get
                Return Me.entityField
            End Get
            Set
                ' Stores whatever is passed, Nothing included, with no check; an unset Entity
                ' simply disappears from the serialized XML.
                Me.entityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The sibling of TargetScheduleDynamic under TargetSchedule, holding a typed appointment
    ''' instead of a DynamicEntity. When it is written in place of a TargetSchedule, the serializer
    ''' names it in xsi:type by this class name, so renaming the class changes the XML that is
    ''' produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetScheduleAppointment
        Inherits TargetSchedule
        
        ''' <summary>
        ''' Backing field for Appointment. Runtime serialization stores it under this name, while
        ''' the XML form is driven only by the public property.
        ''' </summary>
        Private appointmentField As appointment
        
        ''' <summary>
        ''' Written as an Appointment child element containing the appointment's own serialized
        ''' members. It is omitted when Nothing, and the setter accepts Nothing without complaint.
        ''' </summary>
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
    ''' Carries no members and serves only as a common declared type, so one member can hold any of
    ''' the subclasses listed. XmlSerializer cannot create a MustInherit type, so incoming XML must
    ''' name a concrete subclass in xsi:type. Each XmlInclude registers one such subclass for both
    ''' reading and writing. Serializing a subclass that is missing from this list fails with an
    ''' InvalidOperationException reporting an unexpected type. The order of the includes has no
    ''' effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Submitted)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAnnotation)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaign)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaignActivity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCampaignResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedContract)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCustomerOpportunityRole)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedCustomerRelationship)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedEmail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedFax)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedIncident)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedIncidentResolution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedInvoice)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedLetter)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedList)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Attended)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Attributes)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Authored)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_CampaignHistory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Criteria)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_CrossSellSuggestions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_HCPContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_InstalledProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Interests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Inventory)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_LawInterests)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_NetDoc)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_PartRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_PartsUsed)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_SalesStage)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_SecondaryInstitutions)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_ServcieCode)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Site)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_SiteContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_TimeTrack)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedNew_Trials)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOpportunityClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedOrderClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedPhoneCall)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedQuote)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedQuoteClose)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedSalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedServiceAppointment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedTask)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedTemplate)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetOwnedUserQuery)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public MustInherit Class TargetOwned
        
    End Class
    
    ''' <summary>
    ''' A concrete TargetOwned form whose only content is EntityId. Its class name becomes the
    ''' xsi:type value written when it stands in for TargetOwned. Renaming the class therefore
    ''' changes the XML sent out and stops older XML from resolving to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedUserQuery
        Inherits TargetOwned
        
        ''' <summary>
        ''' Guid is a value type, so this field always holds some Guid. An instance whose EntityId
        ''' was never set still serializes an EntityId element, and nothing marks the value as
        ''' unset.
        ''' </summary>
        Private entityIdField As Guid
        
        ''' <summary>
        ''' Read and written as the EntityId element in the class's XML namespace; renaming the
        ''' property renames that element.
        ''' </summary>
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value with no check. Because Option Strict is Off, a caller can pass
                ' an Object; VB converts it to Guid at run time and throws if the Object does not
                ' hold a Guid.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as TargetOwnedUserQuery; only the class name differs. Both write a single
    ''' EntityId, so that name, carried in xsi:type, is the only thing that tells the two apart in
    ''' the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedTemplate
        Inherits TargetOwned
        
        ''' <summary>
        ''' XmlSerializer never sees this private field, but runtime serialization under
        ''' SerializableAttribute records it as entityIdField.
        ''' </summary>
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Another single-Guid subclass. It can be read back only because TargetOwned lists it with
    ''' XmlInclude; an incoming xsi:type naming this class yields an instance of it with EntityId
    ''' filled in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedTask
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                ' Returns the stored Guid as is; there is no lazy creation and no substitution of
                ' a default.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only the identifier and no reference to any other object, so EntityId is the only data
    ''' that travels for this target.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedServiceAppointment
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' A plain assignment; calling the setter again overwrites the earlier value, and
                ' no history or change flag is kept.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single EntityId subclass of TargetOwned. Its XML namespace comes from its own
    ''' XmlTypeAttribute rather than from the base class, so the two attributes must name the same
    ''' namespace for the element to be recognised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedSalesOrder
        Inherits TargetOwned
        
        ''' <summary>
        ''' Value-type storage: copying an instance's EntityId gives an independent Guid, and
        ''' changing the copy never touches this field.
        ''' </summary>
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Another TargetOwned subclass with one Guid. It shares no state with TargetOwnedQuote below;
    ''' the two are separate types, chosen on the wire only by xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedQuoteClose
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any Guid, including one that matches no record; nothing here checks
                ' whether the identifier exists.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Concrete TargetOwned type carrying just EntityId. DebuggerStepThrough applies to the whole
    ''' class, so stepping into either accessor passes straight over it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedQuote
        Inherits TargetOwned
        
        ''' <summary>
        ''' Holds the identifier that the EntityId property exposes; this field is all the state an
        ''' instance has.
        ''' </summary>
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-field TargetOwned subclass. It declares no constructor, so the parameterless one VB
    ''' supplies is what XmlSerializer needs to create it while reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedPhoneCall
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The value is written straight to the field, with no event or notification, so
                ' anything bound to this object is not told about the change.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Registered through XmlInclude on TargetOwned like its siblings; removing that entry leaves
    ''' the class compiling but makes any message using it fail to serialize or deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedOrderClose
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                ' Reading EntityId has no side effects, so calling it repeatedly always returns
                ' the last value assigned.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds only EntityId. SerializableAttribute lets it pass through runtime serialization as
    ''' well as XML, and the two formats name the stored value differently: the field name for one,
    ''' the property name for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedOpportunityClose
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetOwned subclass with one Guid. It is separate from TargetOwnedOpportunityClose above
    ''' despite the similar name; the serializer picks between them solely by the xsi:type text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedOpportunity
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' No range or format rule applies: every Guid value is valid input, and Option
                ' Strict Off only affects how a loosely typed argument is converted first.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of the subclasses whose names carry a New_ prefix. It has the same shape as the rest,
    ''' and that exact name, prefix and all, is what appears in xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Trials
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the previous identifier outright; the instance is mutable, so holding
                ' on to it and changing EntityId later alters what is serialized next.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-Guid TargetOwned subclass. Its XmlTypeAttribute gives no type name, so the XML type
    ''' name defaults to the class name exactly as spelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_TimeTrack
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                ' Returns the field directly; because Guid is a structure, the caller receives its
                ' own copy.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Listed first among the XmlInclude entries on TargetOwned, out of alphabetical order, which
    ''' has no effect on serialization. Otherwise it has the same single EntityId shape as its
    ''' siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Submitted
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A TargetOwned subclass holding one identifier. It is unrelated by type to
    ''' TargetOwnedNew_Site below; sharing a name prefix gives no inheritance or shared data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_SiteContact
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' The setter takes the Guid as is; a Guid built from a string elsewhere must
                ' already be valid, since no parsing happens here.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only EntityId. The serializer writes it as an element holding an EntityId child,
    ''' with xsi:type naming this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Site
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-Guid subclass whose name is spelled ServcieCode; that spelling is what goes into
    ''' xsi:type, so correcting it would change the XML type and break matching with existing
    ''' messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_ServcieCode
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                ' Simple read of the backing field; no conversion is done on the way out.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetOwned subclass with one Guid field. Like every sibling it adds no methods, so all
    ''' behaviour comes from XmlSerializer acting on the public EntityId property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_SecondaryInstitutions
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Assigns without locking; nothing shown here coordinates writes from several
                ' threads on the same instance.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one EntityId. It is usable wherever a TargetOwned is declared, and the choice of this
    ''' subclass over another is visible only through the xsi:type it writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_SalesStage
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-Guid TargetOwned subclass, registered for the serializer by the XmlInclude list on
    ''' the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_PartsUsed
        Inherits TargetOwned
        
        ''' <summary>
        ''' Only state of the instance. The private modifier keeps the XML contract limited to the
        ''' EntityId property.
        ''' </summary>
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Another one-identifier target type. Its EntityId element sits inside the element for the
    ''' member declared as TargetOwned, not at the top level of the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_PartRequest
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Stores the new Guid immediately; there is no deferred or batched write.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A TargetOwned subclass with the same single EntityId as its siblings. Deleting the class
    ''' also requires removing its XmlInclude entry, or the base class no longer compiles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_NetDoc
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only an identifier. A member declared as TargetOwned can hold this type or any other
    ''' listed subclass, and the serializer records which one was used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_LawInterests
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' No check on input; this Guid passes to the serialized XML exactly as assigned.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One-Guid subclass of TargetOwned, handled by the serializer like the others, through
    ''' XmlInclude on the base class and xsi:type in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Inventory
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                ' Getter with no logic; the value reflects the most recent setter call, or the
                ' default Guid if none was made.
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetOwned subclass carrying EntityId alone. Its XML namespace is repeated on the class
    ''' itself through XmlTypeAttribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Interests
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one Guid. Because TargetOwned declares nothing, code that receives a TargetOwned must
    ''' cast to this class to reach EntityId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_InstalledProduct
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Option Strict Off allows an untyped value here; a wrong type fails at run time
                ' instead of at compile time.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-identifier TargetOwned subclass. Its class name is the only thing that sets it apart
    ''' in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_HCPContact
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetOwned subclass with one Guid; it shares the same empty base as every other target type
    ''' here and shares no fields with any of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_CrossSellSuggestions
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Sets the identifier; no other member depends on it, so changing it has no
                ' further effect inside the object.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries only EntityId. During deserialization, an xsi:type naming this class produces an
    ''' instance and fills the field from the EntityId element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Criteria
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-Guid TargetOwned form. Changing its XmlTypeAttribute namespace alone would make its
    ''' element stop matching XML written in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_CampaignHistory
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value as passed, with no normalisation; two instances set to the same
                ' Guid are still separate objects.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One-field subclass registered on TargetOwned. Without that XmlInclude entry, the serializer
    ''' would not know it while reading or writing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Authored
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an identifier only. It has no members of its own beyond EntityId, despite its name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Attributes
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any Guid; the property is read/write, which XmlSerializer requires in
                ' order to fill it while reading.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TargetOwned subclass with the usual single EntityId. The serializer recognises it by its
    ''' xsi:type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedNew_Attended
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Single-Guid TargetOwned subclass. Its name matches no collection type, and no list of items
    ''' is held; EntityId is its only data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedList
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the stored Guid; the previous value is lost, with no undo or
                ' tracking.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Another one-identifier target. Like its siblings, it is serialized with the parameterless
    ''' constructor VB supplies plus the EntityId property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedLetter
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Last of the TargetOwned subclasses shown, with the same single-Guid shape. Adding another
    ''' subclass follows this pattern and also needs a matching XmlInclude entry on TargetOwned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TargetOwnedLead
        Inherits TargetOwned
        
        Private entityIdField As Guid
        
        Public Property EntityId() As Guid
            Get
                ' Returns the current identifier unchanged.
                Return Me.entityIdField
            End Get
            Set
                ' Assigns without checks; with Option Strict Off, any conversion of a loosely
                ' typed argument to Guid happens at run time before this store.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
End Namespace

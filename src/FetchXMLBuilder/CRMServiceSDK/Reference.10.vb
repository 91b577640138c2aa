' Defines XML-serializable data classes in a single schema namespace. One group derives from
' TargetRetrieve, and each class adds a Guid EntityId; TargetRetrieveDynamic also adds an
' EntityName string. The other group derives from the abstract TargetRelated, and each class adds
' a pair of Guid properties. Every property is a plain get/set over a private backing field with
' no checks, so values pass unchanged between caller and serializer. XmlSerializer turns each
' public read/write property into a child element named after it. The XmlInclude list on
' TargetRelated lets a base-typed member carry the concrete subclasses, marked with xsi:type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveIncidentResolution
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Each TargetRetrieve subclass below adds one Guid id to what TargetRetrieve carries.
        ''' XmlSerializer ignores this private field and uses the public EntityId property.
        ''' Formatters driven by SerializableAttribute store the field under its own name, so
        ''' renaming it breaks data saved that way.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' There is no XmlElementAttribute, so the element for this property is named EntityId and
        ''' qualified by the class's XmlType namespace. Reading matches on both, so a rename or a
        ''' namespace change leaves incoming ids unrecognized and at their default.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' The getter does no lookup or defaulting; it returns whatever the setter or the
                ' deserializer last stored.
                Return Me.entityIdField
            End Get
            Set
                ' The setter accepts any Guid without checks. Because Guid is a value type, the
                ' field receives its own copy, so later changes to the caller's variable do not
                ' reach this object.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveIncident
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Guid is a value type and cannot be Nothing. With no Specified-style companion member in
        ''' this part of the class, XmlSerializer writes the EntityId element even when the property
        ''' was never set.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer writes a Guid as 36 characters of text: 32 hexadecimal digits split
        ''' 8-4-4-4-12 by four hyphens.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' XmlSerializer only deserializes public properties that have both Get and Set.
                ' Dropping this setter would make the property skipped on read and leave the id at
                ' its default.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveFixedMonthlyFiscalCalendar
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Nothing in this part of the class overrides Equals. Two instances holding the same
        ''' EntityId therefore compare as different objects; compare the EntityId values instead
        ''' when the target is what matters.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                ' If the XML text for EntityId is not a well-formed Guid, deserialization stops
                ' with an InvalidOperationException whose inner exception reports the format
                ' error. This setter is never reached in that case.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveFax
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor, which this class gets
        ''' implicitly. Adding a constructor with parameters also requires declaring a parameterless
        ''' one, or constructing a serializer for the type fails.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveEquipment
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' The class is declared Partial, so another part may add members. Any public read/write
        ''' property added there also becomes an element in this type's serialized form.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveEmail
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Reads and writes of a 16-byte Guid are not atomic. An instance shared across threads
        ''' needs outside synchronization so that a reader never sees a half-written EntityId.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveDynamic
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Unlike its single-property siblings, this class carries a string alongside the id. What
        ''' the other classes express only through their class can here be given as data.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' The id is set independently of entityNameField, and nothing checks that the two values
        ''' belong together or that either one has been set.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Setting this String property to Nothing leaves it out of the XML entirely, because no
        ''' XmlElementAttribute with IsNullable is applied. On read, a missing EntityName element
        ''' leaves the property Nothing.
        ''' </summary>
        Public Property EntityName() As String
            Get
                ' Strings are immutable, so returning the stored reference lets no caller alter
                ' the name held by this object.
                Return Me.entityNameField
            End Get
            Set
                ' Text is escaped on write. A name such as contact is written as plain element
                ' text, while ampersands or angle brackets become entity references; no trimming
                ' or case change happens here.
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EntityName is declared before EntityId. Moving these two property declarations relative
        ''' to each other can change which element appears first in the output.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveDisplayString
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' The class adds no behaviour: create an instance, set EntityId and pass it wherever a
        ''' TargetRetrieve is expected. The id is the only data this level contributes.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveDiscountType
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' DebuggerStepThroughAttribute makes the debugger step over these accessors. Stepping into
        ''' a line that reads or sets EntityId therefore lands on the caller's next line.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveDiscount
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' DesignerCategoryAttribute with the value code makes Visual Studio open this class in the
        ''' code editor rather than in a component designer.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCustomerRelationship
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' On read, an EntityId element in another namespace or with different letter case does not
        ''' match this property. XmlSerializer treats it as unknown and ignores it by default, and
        ''' the id stays unset.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCustomerOpportunityRole
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' SerializableAttribute applies to this class only and does not make a containing object
        ''' serializable. Any field added later must itself be serializable for formatter-based
        ''' serialization to succeed.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCustomerAddress
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' XmlTypeAttribute here sets only the namespace, so the XML type name is the class name
        ''' itself. Renaming TargetRetrieveCustomerAddress changes any xsi:type value written for
        ''' it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveContractTemplate
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Instances are not frozen. EntityId can still change after the object has been handed on,
        ''' and whoever serializes it later sees the latest value.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveContractDetail
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' XmlSerializer writes members inherited from a base class before those declared on the
        ''' derived class. EntityId therefore follows any elements that TargetRetrieve contributes.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveContract
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Deserialization creates the object with the parameterless constructor and then calls the
        ''' EntityId setter. Any logic added to this setter also runs on every read from XML.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveContact
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Two instances may hold the same EntityId. No registry or uniqueness check exists at this
        ''' level.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveConstraintBasedGroup
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Setting EntityId again overwrites the previous value. No history is kept and no change
        ''' notification is raised from this part of the class.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCompetitor
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' The getter is a single field read, so callers can read EntityId repeatedly without
        ''' caching it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCampaignResponse
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Guid text is written with lowercase hexadecimal digits in the 8-4-4-4-12 form. The
        ''' written id is therefore lowercase whatever case it was in when it was originally parsed.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCampaignActivity
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Parsing on read ignores the case of the hexadecimal digits. An id sent in uppercase
        ''' reads back equal to the same id in lowercase.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCampaign
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' The field is Private, so only this property and the serialization machinery touch it.
        ''' Code elsewhere must go through EntityId.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveCalendar
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' This class has the same single-id shape as TargetRetrieveFixedMonthlyFiscalCalendar and
        ''' TargetRetrieveAnnualFiscalCalendar. They differ only in class name, and hence in XML
        ''' type name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveBusinessUnitNewsArticle
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' For the part declared here, a shallow MemberwiseClone already gives an independent copy,
        ''' since the only field is a Guid value and holds no reference.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveBusinessUnit
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' A fresh instance holds the default Guid until EntityId is set. Code that builds one must
        ''' set EntityId before serialization unless the default is meant to be sent.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveBulkOperationLog
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Guid.Equals compares all 16 bytes. An EntityId read back from XML therefore compares
        ''' equal to the Guid it was written from.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveBulkOperation
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Only the id is kept, with no reference to anything it names. The object stays usable
        ''' regardless of what that id points to.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveAppointment
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' No XmlIgnoreAttribute is applied, so this property takes part in XML round trips.
        ''' Marking it ignored would drop the id from the output and leave it unset on read.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveAnnualFiscalCalendar
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Code holding an instance only as TargetRetrieve must cast it to this subclass to reach
        ''' EntityId, which is declared here on the subclass.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveAnnotation
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Guid defines the equality operator, so EntityId = otherId in Visual Basic compares the
        ''' values, not references.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveActivityPointer
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' The accessors are not Overridable. A subclass cannot intercept reads or writes of
        ''' EntityId; it could only shadow the property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveActivityMimeAttachment
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' No flag records whether the setter ran. An instance read from XML that lacked EntityId
        ''' cannot be told apart from one whose id was set to the default.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRetrieveAccount
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' This is the last single-id retrieve target. The TargetRelated hierarchy that follows
        ''' holds two ids per object instead of one.
        ''' </summary>
        Private entityIdField As System.Guid
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedInvoiceToContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedOpportunityToCompetitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedOpportunityToContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedProductToCompetitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedProductToLead)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedQuoteToContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedSalesLiteratureToCompetitor)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedSalesLiteratureToProduct)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedSalesOrderToContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedOpportunityToAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedLeadToAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRelatedLeadToContact))>  _
    Partial Public MustInherit Class TargetRelated
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedSalesOrderToContact
        Inherits TargetRelated
        
        ''' <summary>
        ''' TargetRelated is MustInherit with no members of its own, so a member typed as
        ''' TargetRelated holds either Nothing or a subclass. Its XmlInclude list names the thirteen
        ''' subclasses XmlSerializer accepts there, each written with xsi:type set to its class
        ''' name, for example TargetRelatedSalesOrderToContact. An unlisted subclass makes
        ''' serialization throw InvalidOperationException.
        ''' </summary>
        Private salesOrderIdField As System.Guid
        
        ''' <summary>
        ''' The two ids are independent fields. Setting one never touches the other, and nothing
        ''' checks that both are set or that they differ.
        ''' </summary>
        Private contactIdField As System.Guid
        
        ''' <summary>
        ''' SalesOrderId is declared before ContactId. Moving the declarations can reorder the two
        ''' elements in the XML.
        ''' </summary>
        Public Property SalesOrderId() As System.Guid
            Get
                Return Me.salesOrderIdField
            End Get
            Set
                Me.salesOrderIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On read, a missing ContactId element leaves this id at its default while SalesOrderId
        ''' may still be filled, so a half-populated pair is possible.
        ''' </summary>
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedSalesLiteratureToProduct
        Inherits TargetRelated
        
        ''' <summary>
        ''' This class has the same two-id shape as TargetRelatedSalesOrderToContact, with the two
        ''' roles held by SalesLiteratureId and ProductId.
        ''' </summary>
        Private salesLiteratureIdField As System.Guid
        
        Private productIdField As System.Guid
        
        Public Property SalesLiteratureId() As System.Guid
            Get
                Return Me.salesLiteratureIdField
            End Get
            Set
                Me.salesLiteratureIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProductId also appears on TargetRelatedProductToLead and
        ''' TargetRelatedProductToCompetitor, where it is the first of the pair rather than the
        ''' second. Code handling these classes together cannot rely on position.
        ''' </summary>
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedSalesLiteratureToCompetitor
        Inherits TargetRelated
        
        ''' <summary>
        ''' This class shares SalesLiteratureId with the class above but pairs it with CompetitorId.
        ''' Only the class, and thus the xsi:type written, tells the two pairings apart.
        ''' </summary>
        Private salesLiteratureIdField As System.Guid
        
        Private competitorIdField As System.Guid
        
        Public Property SalesLiteratureId() As System.Guid
            Get
                Return Me.salesLiteratureIdField
            End Get
            Set
                Me.salesLiteratureIdField = value
            End Set
        End Property
        
        Public Property CompetitorId() As System.Guid
            Get
                Return Me.competitorIdField
            End Get
            Set
                Me.competitorIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedQuoteToContact
        Inherits TargetRelated
        
        ''' <summary>
        ''' No common interface exposes the two ids. Code that handles several TargetRelated
        ''' subclasses must branch on the concrete type to reach them.
        ''' </summary>
        Private quoteIdField As System.Guid
        
        Private contactIdField As System.Guid
        
        Public Property QuoteId() As System.Guid
            Get
                Return Me.quoteIdField
            End Get
            Set
                Me.quoteIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContactId recurs in TargetRelatedSalesOrderToContact and
        ''' TargetRelatedOpportunityToContact. Each class keeps its own field, so sharing a value
        ''' between them requires copying it.
        ''' </summary>
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedProductToLead
        Inherits TargetRelated
        
        ''' <summary>
        ''' Formatter data for this class is keyed on the names productIdField and leadIdField.
        ''' Renaming either field loses that id when data written earlier is read.
        ''' </summary>
        Private productIdField As System.Guid
        
        Private leadIdField As System.Guid
        
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        Public Property LeadId() As System.Guid
            Get
                Return Me.leadIdField
            End Get
            Set
                Me.leadIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedProductToCompetitor
        Inherits TargetRelated
        
        ''' <summary>
        ''' Both properties have the same type, so swapping the two Guid values by mistake compiles
        ''' and serializes without error. Only the element names show which value is which.
        ''' </summary>
        Private productIdField As System.Guid
        
        Private competitorIdField As System.Guid
        
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        Public Property CompetitorId() As System.Guid
            Get
                Return Me.competitorIdField
            End Get
            Set
                Me.competitorIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedOpportunityToContact
        Inherits TargetRelated
        
        ''' <summary>
        ''' Guid equality is by value. Comparing both OpportunityId and ContactId with = across two
        ''' instances finds pairs that match on both sides.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private contactIdField As System.Guid
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class TargetRelatedOpportunityToCompetitor
        Inherits TargetRelated
        
        ''' <summary>
        ''' This is the last of the two-id classes. Like the rest, it adds no behaviour beyond
        ''' storing both ids for serialization.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private competitorIdField As System.Guid
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading applies the same Guid parse to both ids. A malformed CompetitorId aborts reading
        ''' the whole XML document, not just this property.
        ''' </summary>
        Public Property CompetitorId() As System.Guid
            Get
                Return Me.competitorIdField
            End Get
            Set
                Me.competitorIdField = value
            End Set
        End Property
    End Class
End Namespace

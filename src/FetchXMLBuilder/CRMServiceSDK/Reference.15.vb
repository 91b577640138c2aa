' Provides XML-serializable delete targets, one class per kind of record, each extending
' TargetDelete and holding the Guid of the record to delete in an EntityId property, while
' TargetDeleteDynamic carries the entity name as a string as well. XmlSerializer maps each public
' property to a child element and each class to an XML type in the namespace given by its XmlType
' attribute. For every class except TargetDeleteDynamic, the class chosen, not a field, is what
' tells one kind of target from another in the XML. A caller creates one instance, sets its
' properties and passes it wherever a TargetDelete is accepted. The classes contain no logic
' beyond property access and share no state.
Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' XmlType sets only the namespace, so the XML type name is the class name itself, and renaming
    ''' the class changes the XML it produces and accepts. Serializable lets runtime serialization
    ''' copy the private field directly, while XmlSerializer works only through the public property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteOpportunity
        Inherits TargetDelete
        
        ''' <summary>
        ''' This is the only state the class adds to TargetDelete. Guid is a value type, so the
        ''' field can never be Nothing and always holds some value, even before the setter runs.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer writes this public read/write property as an EntityId child element. With
        ''' no XmlElement attribute, the element takes the property's name. With no
        ''' EntityIdSpecified member, the value is written even if it was never set.
        ''' </summary>
        Public Property EntityId() As System.Guid
            Get
                ' The getter returns the stored Guid unchanged. DebuggerStepThrough on the class
                ' makes the debugger step over this accessor instead of into it.
                Return Me.entityIdField
            End Get
            Set
                ' Any Guid is accepted without checks, so a wrong id surfaces only when whoever
                ' receives the request acts on it.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class has the same shape as TargetDeleteOpportunity. Two instances of different target
    ''' classes with equal EntityId values still serialize under different XML type names, so they
    ''' are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_Trials
        Inherits TargetDelete
        
        ''' <summary>
        ''' The id lives in this subclass, so code that holds only a TargetDelete reference must
        ''' cast to the concrete class to read it.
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
    
    ''' <summary>
    ''' In the XML, the Guid is written as text in the 8-4-4-4-12 hex grouping, which is 36
    ''' characters including hyphens, and it is read back from the same form. Text that does not
    ''' parse as a Guid makes deserialization throw rather than leave the field unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_TimeTrack
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' Runtime serialization copies entityIdField directly and bypasses the property, while XML
    ''' serialization goes through EntityId, so both paths carry the same single value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_Site
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' The class name is written as the XML type name letter for letter, so any change to its
    ''' spelling changes the serialized XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_ServcieCode
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' No constructor is declared, so the implicit parameterless one applies. XmlSerializer needs
    ''' it to create the instance before it assigns EntityId while reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_SecondaryInstitutions
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' Instances are plain mutable holders. Setting EntityId twice keeps only the last value, and
    ''' nothing stops one instance from being reused across requests with different ids.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_PartsUsed
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' Neither accessor has side effects, so reading EntityId any number of times, including during
    ''' serialization, returns the same value until the setter runs again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_PartRequest
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' The class is Public and not NotInheritable, so it can be subclassed. XmlSerializer would
    ''' then write the subclass's own type name instead of this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_NetDoc
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' This class does not override Equals or GetHashCode, so any equality it has comes from what
    ''' it inherits, not from comparing EntityId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_LawInterests
        Inherits TargetDelete
        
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
    Public Class TargetDeleteNew_Inventory
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Guid is a structure, so the getter hands back a copy, and changing that copy leaves the
        ''' stored id as it was.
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
    
    ''' <summary>
    ''' This class differs from TargetDeleteNew_LawInterests only by its class name, and therefore
    ''' only by the XML type name written for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_Interests
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' The class cannot report whether EntityId has been assigned, because no flag or nullable type
    ''' tracks that, so callers must set it before passing the instance on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_InstalledProduct
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' XML names are case-sensitive and no TypeName overrides this one, so the capital letters in
    ''' the class name appear exactly as written in the XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_HCPContact
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' Although its name is plural, this target, like the others, names one record through one
    ''' Guid.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_CrossSellSuggestions
        Inherits TargetDelete
        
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
    Public Class TargetDeleteNew_Criteria
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' Every target class repeats the same attributes, private Guid field and pass-through
    ''' property. An edit to one class does not carry over to its siblings, so a change meant for
    ''' all of them must be repeated in each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteNew_CampaignHistory
        Inherits TargetDelete
        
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
    Public Class TargetDeleteNew_Authored
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' This class and TargetDeleteFixedMonthlyFiscalCalendar are identical except for their names,
    ''' so only the XML type name tells them apart. Choosing the wrong class sends the right id
    ''' under the wrong type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteMonthlyFiscalCalendar
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' This is a single target, not a collection. It holds one Guid, so deleting several records
    ''' needs one instance per id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteList
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Every target class exposes EntityId with the same name and type, so code can set ids by
        ''' reflection on that name across all of them, with TargetDeleteDynamic also needing
        ''' EntityName.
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
    Public Class TargetDeleteLead
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' This class and TargetDeleteKbArticleComment below have the same members, so the class name
    ''' alone decides which type name the serializer writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteKbArticleTemplate
        Inherits TargetDelete
        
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
    Public Class TargetDeleteKbArticleComment
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' When XmlSerializer reads an element typed TargetDeleteInvoice, it builds this class and
    ''' fills only EntityId from the XML. By default it skips child elements it does not recognize
    ''' instead of failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteInvoice
        Inherits TargetDelete
        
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
    Public Class TargetDeleteFixedMonthlyFiscalCalendar
        Inherits TargetDelete
        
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
    Public Class TargetDeleteFax
        Inherits TargetDelete
        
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
    Public Class TargetDeleteEquipment
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' The Guid is the class's only field, so nothing about the record except its id reaches the
    ''' receiver through this target.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteEmail
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' Unlike the other targets, this class does not encode the kind of record in its type. It
    ''' carries the entity name as data next to the id, so one class can describe any target whose
    ''' name the caller supplies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteDynamic
        Inherits TargetDelete
        
        ''' <summary>
        ''' This field starts as Nothing. XmlSerializer leaves out the EntityName element while it
        ''' is Nothing, yet always writes EntityId, so an instance can be serialized with an id but
        ''' no name.
        ''' </summary>
        Private entityNameField As String
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Any string, including an empty one or one in different casing, is stored unchanged. No
        ''' lookup or normalization happens here, so whatever spelling the caller passes is sent as
        ''' it is.
        ''' </summary>
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The storage works as in the single-kind targets. Here the id is paired with EntityName
        ''' instead of with the class, and because the two properties are set separately, nothing
        ''' checks that they agree.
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
    
    ''' <summary>
    ''' This class and TargetDeleteDiscount below differ only in name, so which one is created
    ''' decides the XML type under which the same Guid is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteDiscountType
        Inherits TargetDelete
        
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
    Public Class TargetDeleteDiscount
        Inherits TargetDelete
        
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
    
    ''' <summary>
    ''' A further target kind would follow this block's pattern: the same attributes, Inherits
    ''' TargetDelete, and one Guid field behind an EntityId property. Only the class name changes
    ''' what is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetDeleteCustomerRelationship
        Inherits TargetDelete
        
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
    Public Class TargetDeleteCustomerOpportunityRole
        Inherits TargetDelete
        
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' XmlSerializer reads and writes this value only through the property, so making it
        ''' ReadOnly would drop EntityId from the XML altogether.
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
    
End Namespace

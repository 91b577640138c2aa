' Declares a family of data classes, one per record kind, each deriving from TargetRetrieve and
' adding a single Guid property, EntityId, kept in a private backing field. Client code builds
' one, sets EntityId and passes it wherever a TargetRetrieve is accepted. The XmlType attributes
' shape the classes for XmlSerializer, and each carries the web services namespace given in its
' attribute. No class holds other state or checks the id, so the only order needed is to set
' EntityId before the object is sent. Option Strict Off allows implicit narrowing and late binding
' in this file, while Option Explicit On still requires declared variables.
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
    Partial Public Class TargetRetrieveQueue
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' The only state this subclass adds to TargetRetrieve. Because of SerializableAttribute,
        ''' binary serialization records it under the field name entityIdField, so renaming it
        ''' breaks data written earlier, while XmlSerializer ignores it and goes through EntityId.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Guid is a structure, so the caller receives a copy, and changing that copy never
                ' alters the stored id.
                Return Me.entityIdField
            End Get
            Set
                ' The value is stored as given, with no check, so any Guid is accepted, the
                ' default one included, and the last write wins.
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
    Partial Public Class TargetRetrieveQuarterlyFiscalCalendar
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' XmlType names no TypeName, so the XML schema type name is taken from the class name,
        ''' TargetRetrieveQuarterlyFiscalCalendar, and renaming the class changes what goes on the
        ''' wire.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns whatever the last Set stored. If EntityId was never assigned, it returns
                ' the default Guid, because the field is a value type and is never Nothing.
                Return Me.entityIdField
            End Get
            Set
                ' With Option Strict Off, assigning an Object here compiles and converts at run
                ' time, so it fails with an InvalidCastException unless the object holds a Guid.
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
    Partial Public Class TargetRetrieveProductPriceLevel
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' XmlSerializer reads and writes the public EntityId property, not this field, so the XML
        ''' element is named EntityId, and renaming the property changes the element that readers
        ''' expect.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' DebuggerStepThroughAttribute on the class makes step-into skip this accessor, so
                ' a debug session moves past it straight to the caller.
                Return Me.entityIdField
            End Get
            Set
                ' Being Partial, the class can gain members from another declaration of
                ' TargetRetrieveProductPriceLevel without this setter changing; the setter itself
                ' only stores the value.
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
    Partial Public Class TargetRetrieveProduct
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' A Guid takes 16 bytes, so reading and writing this field are not guaranteed to be
        ''' atomic, and an instance shared across threads needs outside locking to avoid a torn id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Reads the backing field directly, with no lazy creation and no side effect, so
                ' repeated calls on an unchanged object return equal Guids.
                Return Me.entityIdField
            End Get
            Set
                ' Nothing is raised when the id changes, so any cached copy of EntityId held
                ' elsewhere goes stale after this assignment.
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
    Partial Public Class TargetRetrievePrivilege
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Stores the id for a TargetRetrievePrivilege. The class adds nothing else, so two
        ''' instances differ only in this value and in whatever they inherit from TargetRetrieve.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored id. The default Guid comes back if Set was never called.
                Return Me.entityIdField
            End Get
            Set
                ' A plain store with no range or format rule, since any Guid is a valid value for
                ' the property.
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
    Partial Public Class TargetRetrievePriceLevel
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Schema type name TargetRetrievePriceLevel comes from the class name, because XmlType
        ''' gives only a namespace; it must stay distinct from TargetRetrieveProductPriceLevel for
        ''' the two to be told apart in XML.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' The value is copied out, because Guid is a structure.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites any earlier id without keeping the previous value.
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
    Partial Public Class TargetRetrievePluginType
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing store for EntityId. Binary serialization keeps the name entityIdField, and XML
        ''' serialization uses the property, so the two formats depend on different names.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Has no side effects, so calling it during serialization or in the debugger
                ' leaves the object unchanged.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts the value unchecked; callers that need a non-default id have to test it
                ' themselves before assigning.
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
    Partial Public Class TargetRetrievePhoneCall
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Holds the id that a TargetRetrievePhoneCall carries; the class declares no other field.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid as a copy.
                Return Me.entityIdField
            End Get
            Set
                ' The assignment is a single field write with no notification, so no other object
                ' learns that the id changed.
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
    Partial Public Class TargetRetrieveOrganization
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' For TargetRetrieveOrganization, as for its siblings, the serialized XML type name equals
        ''' the class name, so the class name cannot change without affecting the XML output.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the last stored id, or the default Guid on a fresh instance.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the id. Under Option Strict Off, passing a late-bound Object here defers
                ' the conversion check to run time.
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
    Partial Public Class TargetRetrieveOrderClose
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Single field of TargetRetrieveOrderClose. Its type is a value type, so the object never
        ''' carries a Nothing id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the value unchanged from the field.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the incoming Guid with no validation.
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
    Partial Public Class TargetRetrieveOpportunityProduct
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field for TargetRetrieveOpportunityProduct. XmlType gives a namespace, so this
        ''' type is written in that namespace rather than in no namespace.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' A straight read of the field, safe to call repeatedly with no side effect.
                Return Me.entityIdField
            End Get
            Set
                ' Replaces the stored id in one step, so no half-set state can be observed from
                ' this thread.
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
    Partial Public Class TargetRetrieveOpportunityClose
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveOpportunityClose. It is the class's only addition to
        ''' TargetRetrieve.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns a copy of the stored Guid.
                Return Me.entityIdField
            End Get
            Set
                ' Any Guid is accepted; the setter enforces no rule.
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
    Partial Public Class TargetRetrieveOpportunity
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveOpportunity, which XmlSerializer names after the class.
        ''' That name differs from TargetRetrieveOpportunityProduct and
        ''' TargetRetrieveOpportunityClose, so the three stay separable in XML.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the id last assigned through Set.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value and notifies no one.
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
    Partial Public Class TargetRetrieveNew_Trials
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field of TargetRetrieveNew_Trials. The underscore in the class name carries
        ''' through into the XML type name unchanged, because no TypeName overrides it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored id. The default Guid means it was never set.
                Return Me.entityIdField
            End Get
            Set
                ' Writes the id directly into the field.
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
    Partial Public Class TargetRetrieveNew_TimeTrack
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Sole state of TargetRetrieveNew_TimeTrack. Binary serialization keys it by the field
        ''' name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Copy-out read of a value-type field.
                Return Me.entityIdField
            End Get
            Set
                ' No check is made, so the default Guid can be stored as readily as any other.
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
    Partial Public Class TargetRetrieveNew_Submitted
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id held by TargetRetrieveNew_Submitted; XmlSerializer emits it as the EntityId element
        ''' through the public property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain read with no caching or conversion.
                Return Me.entityIdField
            End Get
            Set
                ' Last write wins; earlier values are discarded.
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
    Partial Public Class TargetRetrieveNew_SiteContact
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field for TargetRetrieveNew_SiteContact. It is distinct from
        ''' TargetRetrieveNew_Site's field, because each class declares its own.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns this instance's id only, not anything shared with other classes.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value unchecked.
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
    Partial Public Class TargetRetrieveNew_Site
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_Site; its XML type name is TargetRetrieveNew_Site,
        ''' taken from the class.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid.
                Return Me.entityIdField
            End Get
            Set
                ' A single assignment, with no event or validation.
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
    Partial Public Class TargetRetrieveNew_ServcieCode
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_ServcieCode. The XML type name follows that spelling
        ''' exactly, so renaming the class changes the name readers must match.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Copy of the stored id.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any Guid.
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
    Partial Public Class TargetRetrieveNew_SecondaryInstitutions
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Only field of TargetRetrieveNew_SecondaryInstitutions, and not synchronized, so
        ''' concurrent writers need their own lock.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Reads the field as it stands.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the field.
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
    Partial Public Class TargetRetrieveNew_SalesStage
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field for TargetRetrieveNew_SalesStage, serialized in XML through EntityId and
        ''' in binary form under its own name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the default Guid if the id was never set.
                Return Me.entityIdField
            End Get
            Set
                ' Stores without notification or checks.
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
    Partial Public Class TargetRetrieveNew_PurchaseHistory
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id of TargetRetrieveNew_PurchaseHistory. As a structure field, it starts at the Guid
        ''' default when the object is created.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the field's current value.
                Return Me.entityIdField
            End Get
            Set
                ' Replaces the stored value.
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
    Partial Public Class TargetRetrieveNew_PartsUsed
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Sole addition of TargetRetrieveNew_PartsUsed to its base; XmlType assigns it to the same
        ''' namespace as the other classes here.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Side-effect-free read.
                Return Me.entityIdField
            End Get
            Set
                ' Unchecked store.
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
    Partial Public Class TargetRetrieveNew_PartRequest
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_PartRequest, whose XML type name is taken from the
        ''' class name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns a copy of the id.
                Return Me.entityIdField
            End Get
            Set
                ' Writes the id; nothing else changes.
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
    Partial Public Class TargetRetrieveNew_NetDoc
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field for TargetRetrieveNew_NetDoc.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the incoming Guid.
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
    Partial Public Class TargetRetrieveNew_LawInterests
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id of TargetRetrieveNew_LawInterests. It is kept apart from TargetRetrieveNew_Interests,
        ''' which has its own field and XML type name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns this instance's id.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites without keeping history.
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
    Partial Public Class TargetRetrieveNew_Inventory
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Only state of TargetRetrieveNew_Inventory.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain read of the field.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any value.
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
    Partial Public Class TargetRetrieveNew_Interests
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_Interests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored value as a copy.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value directly.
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
    Partial Public Class TargetRetrieveNew_InstalledProduct
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field of TargetRetrieveNew_InstalledProduct; the id is never Nothing because
        ''' Guid is a value type.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the id or the Guid default.
                Return Me.entityIdField
            End Get
            Set
                ' Unvalidated assignment.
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
    Partial Public Class TargetRetrieveNew_HCPContact
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_HCPContact, written in XML under the class's own type
        ''' name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the Guid and raises nothing.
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
    Partial Public Class TargetRetrieveNew_CrossSellSuggestions
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Sole field of TargetRetrieveNew_CrossSellSuggestions.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Copy-out read.
                Return Me.entityIdField
            End Get
            Set
                ' Last assignment wins.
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
    Partial Public Class TargetRetrieveNew_Criteria
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_Criteria.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the field.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value.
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
    Partial Public Class TargetRetrieveNew_CampaignHistory
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field for TargetRetrieveNew_CampaignHistory; binary form depends on this field
        ''' name.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored id unchanged.
                Return Me.entityIdField
            End Get
            Set
                ' Writes the id, with no rule checked.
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
    Partial Public Class TargetRetrieveNew_Authored
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id of TargetRetrieveNew_Authored.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Plain field read.
                Return Me.entityIdField
            End Get
            Set
                ' Plain field write.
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
    Partial Public Class TargetRetrieveNew_Attributes
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveNew_Attributes; the class adds no attributes of its own
        ''' beyond this id.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored Guid.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any Guid.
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
    Partial Public Class TargetRetrieveNew_Attended
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field for TargetRetrieveNew_Attended.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns a copy of the id.
                Return Me.entityIdField
            End Get
            Set
                ' Replaces the stored id.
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
    Partial Public Class TargetRetrieveMonthlyFiscalCalendar
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveMonthlyFiscalCalendar. It is a separate type from
        ''' TargetRetrieveQuarterlyFiscalCalendar, and the two carry different XML type names.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the field value.
                Return Me.entityIdField
            End Get
            Set
                ' Stores without checks.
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
    Partial Public Class TargetRetrieveList
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Sole field of TargetRetrieveList.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the default Guid on a fresh instance.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the id.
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
    Partial Public Class TargetRetrieveLetter
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveLetter.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Side-effect-free read.
                Return Me.entityIdField
            End Get
            Set
                ' Unchecked store.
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
    Partial Public Class TargetRetrieveLead
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field of TargetRetrieveLead, serialized through EntityId in XML.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored value.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the incoming value.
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
    Partial Public Class TargetRetrieveKbArticleTemplate
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveKbArticleTemplate. It has its own XML type name apart from
        ''' TargetRetrieveKbArticle and TargetRetrieveKbArticleComment.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Copy of the stored Guid.
                Return Me.entityIdField
            End Get
            Set
                ' Writes the id.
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
    Partial Public Class TargetRetrieveKbArticleComment
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Only state of TargetRetrieveKbArticleComment.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the field.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value without notification.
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
    Partial Public Class TargetRetrieveKbArticle
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveKbArticle.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns this instance's id.
                Return Me.entityIdField
            End Get
            Set
                ' Accepts any Guid.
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
    Partial Public Class TargetRetrieveInvoiceDetail
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Backing field of TargetRetrieveInvoiceDetail; it is a different XML type from
        ''' TargetRetrieveInvoice.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns the stored id.
                Return Me.entityIdField
            End Get
            Set
                ' Overwrites the stored id.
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
    Partial Public Class TargetRetrieveInvoice
        Inherits TargetRetrieve
        
        ''' <summary>
        ''' Id storage for TargetRetrieveInvoice, the last class in the namespace block; like the
        ''' others, it adds only this field to TargetRetrieve.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Returns a copy of the field, or the Guid default if never set.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value as given.
                Me.entityIdField = value
            End Set
        End Property
    End Class
    
End Namespace

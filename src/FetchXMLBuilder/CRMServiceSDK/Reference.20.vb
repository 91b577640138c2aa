' Defines one XML-serializable message class per record type for changing that record's state and
' status, each derived from Request so it can be passed wherever a Request is accepted. Every
' class but SetStateDynamicEntityRequest carries the same three values: a Guid for the record, a
' state typed by that record type's own enum, and an Integer status. SetStateDynamicEntityRequest
' instead names its record with a Moniker and its state with a String. Callers fill the
' properties, and XmlSerializer turns each public read/write property into an element, so the
' classes hold no logic and share no state with one another. Option Strict Off permits implicit
' narrowing and late binding in this file, though every assignment here is between matching types.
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
    ''' Serializable lets a field-based formatter copy the private backing fields, while
    ''' XmlSerializer works only through the public properties. DebuggerStepThrough makes the
    ''' debugger skip these accessors. DesignerCategory("code") opens the file in the code view.
    ''' XmlType puts the serialized type in the stated namespace, so changing that namespace changes
    ''' the XML type name that is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_SecondaryInstitutionsRequest
        Inherits Request
        
        ''' <summary>
        ''' Named with a Field suffix because VB identifiers ignore case, so a field called entityId
        ''' would clash with the EntityId property. Being a Guid, it is a value type and is never
        ''' Nothing.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Holds the target state as this record type's own enum. If it is never assigned, it keeps
        ''' the enum's zero value, whether or not the enum names a member for zero.
        ''' </summary>
        Private new_SecondaryInstitutionsStateField As New_SecondaryInstitutionsState
        
        ''' <summary>
        ''' The status travels as a plain Integer. Nothing in this class checks that it fits the
        ''' chosen state, so any number, including 0 or a negative one, is stored and sent.
        ''' </summary>
        Private new_SecondaryInstitutionsStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' XmlSerializer reads this getter to write the EntityId element. Because there is
                ' no matching Specified property, the element is written even when no id was ever
                ' set.
                Return Me.entityIdField
            End Get
            Set
                ' Stores the value unchanged with no check, so a request whose id was never
                ' assigned is still built and serialized.
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_SecondaryInstitutionsState() As New_SecondaryInstitutionsState
            Get
                ' Returns a copy of the enum value, since enums are value types; changing the
                ' returned value does not alter the request.
                Return Me.new_SecondaryInstitutionsStateField
            End Get
            Set
                ' During deserialization XmlSerializer calls this setter. Element text that names
                ' no member of the enum makes deserialization fail before the setter runs.
                Me.new_SecondaryInstitutionsStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_SecondaryInstitutionsStatus() As Integer
            Get
                ' Read independently of the state getter; the class never pairs the two values, so
                ' callers keep them consistent.
                Return Me.new_SecondaryInstitutionsStatusField
            End Get
            Set
                ' The state and status setters can be called in either order, and the last
                ' assignment to each one wins.
                Me.new_SecondaryInstitutionsStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_SalesStageRequest
        Inherits Request
        
        ''' <summary>
        ''' The Guid is the only value this class holds that identifies the target record. State and
        ''' status alone say nothing about which record is meant.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Code compiled with Option Strict Off can assign an Integer here through an implicit
        ''' narrowing conversion. A number that is not a member of the enum is still stored, and
        ''' XmlSerializer rejects it when writing.
        ''' </summary>
        Private new_SalesStageStateField As New_SalesStageState
        
        ''' <summary>
        ''' Example: set the state, leave this field alone, and the request still sends a status
        ''' element holding 0, because an Integer with no Specified companion is always emitted.
        ''' </summary>
        Private new_SalesStageStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_SalesStageState() As New_SalesStageState
            Get
                ' XmlSerializer writes this value as the enum member's XML name. Renaming a member
                ' of the enum therefore changes the text that is sent.
                Return Me.new_SalesStageStateField
            End Get
            Set
                Me.new_SalesStageStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_SalesStageStatus() As Integer
            Get
                Return Me.new_SalesStageStatusField
            End Get
            Set
                ' No range check: Integer.MaxValue and Integer.MinValue both pass through and
                ' serialize as ordinary numbers.
                Me.new_SalesStageStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_PurchaseHistoryRequest
        Inherits Request
        
        ''' <summary>
        ''' The backing field has the same default-on-creation behavior as every other Guid field
        ''' here, so a freshly built request already carries an id value rather than Nothing.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The property below has the same name as this enum type. VB resolves the field's type
        ''' from its declaration context, so the field keeps the enum type.
        ''' </summary>
        Private new_PurchaseHistoryStateField As New_PurchaseHistoryState
        
        ''' <summary>
        ''' Serialized as a number with no name or lookup; its meaning depends wholly on the
        ''' receiving side.
        ''' </summary>
        Private new_PurchaseHistoryStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_PurchaseHistoryState() As New_PurchaseHistoryState
            Get
                Return Me.new_PurchaseHistoryStateField
            End Get
            Set
                ' Plain assignment; no event is raised and no other property is touched, so
                ' setting the state leaves the status as it was.
                Me.new_PurchaseHistoryStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_PurchaseHistoryStatus() As Integer
            Get
                Return Me.new_PurchaseHistoryStatusField
            End Get
            Set
                ' Overwrites any earlier status, so reusing one request object for several records
                ' means setting all three values again each time.
                Me.new_PurchaseHistoryStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_PartsUsedRequest
        Inherits Request
        
        ''' <summary>
        ''' Guid assignment copies the whole value, so later changes to the caller's variable do not
        ''' reach this field.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Typed as New_PartsUsedState, so the compiler offers only that enum's members here,
        ''' although Option Strict Off still lets an Integer through.
        ''' </summary>
        Private new_PartsUsedStateField As New_PartsUsedState
        
        ''' <summary>
        ''' Holds whatever status number the caller chose; the class keeps no list of the allowed
        ''' numbers.
        ''' </summary>
        Private new_PartsUsedStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_PartsUsedState() As New_PartsUsedState
            Get
                Return Me.new_PartsUsedStateField
            End Get
            Set
                ' A member value assigned here is written by name on serialization; an undefined
                ' numeric value is written nowhere because serialization fails first.
                Me.new_PartsUsedStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_PartsUsedStatus() As Integer
            Get
                Return Me.new_PartsUsedStatusField
            End Get
            Set
                ' Setting this to 0 cannot be told apart from never setting it, because both give
                ' an Integer of 0 and both serialize the same way.
                Me.new_PartsUsedStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_PartRequestRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing field for EntityId, kept private so XmlSerializer reaches it only through the
        ''' public property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The enum is specific to this record type, so a state meant for another SetState request
        ''' cannot be assigned here without a conversion.
        ''' </summary>
        Private new_PartRequestStateField As New_PartRequestState
        
        ''' <summary>
        ''' Integer status, serialized on every write, whatever its value.
        ''' </summary>
        Private new_PartRequestStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_PartRequestState() As New_PartRequestState
            Get
                Return Me.new_PartRequestStateField
            End Get
            Set
                ' Assigning the same state twice has no extra effect; the field simply holds the
                ' last value.
                Me.new_PartRequestStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_PartRequestStatus() As Integer
            Get
                Return Me.new_PartRequestStatusField
            End Get
            Set
                ' The status setter does not look at the current state, so the two fields can hold
                ' an invalid pair without any error here.
                Me.new_PartRequestStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_NetDocRequest
        Inherits Request
        
        ''' <summary>
        ''' The shape matches every other SetState class here except SetStateDynamicEntityRequest,
        ''' so code building these requests differs only in the state enum type and property names.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Left unassigned, this field holds the zero value of New_NetDocState. Serialization
        ''' succeeds only if that enum defines a member for zero.
        ''' </summary>
        Private new_NetDocStateField As New_NetDocState
        
        ''' <summary>
        ''' Status is sent alongside the state; the class imposes no ordering between setting the
        ''' two.
        ''' </summary>
        Private new_NetDocStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_NetDocState() As New_NetDocState
            Get
                Return Me.new_NetDocStateField
            End Get
            Set
                ' Stores without validation, so checking that the state is allowed has to happen
                ' before this setter is called.
                Me.new_NetDocStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_NetDocStatus() As Integer
            Get
                Return Me.new_NetDocStatusField
            End Get
            Set
                ' Accepts any Integer; a mismatched status is still stored and serialized.
                Me.new_NetDocStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_LawInterestsRequest
        Inherits Request
        
        ''' <summary>
        ''' Marked private; the Serializable attribute on the class still lets field-based
        ''' formatters include it.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The enum type fixes which state names can appear in the XML for this request.
        ''' </summary>
        Private new_LawInterestsStateField As New_LawInterestsState
        
        ''' <summary>
        ''' Like every status field in this file, it has no Specified flag, so it is always written.
        ''' </summary>
        Private new_LawInterestsStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_LawInterestsState() As New_LawInterestsState
            Get
                Return Me.new_LawInterestsStateField
            End Get
            Set
                ' Because enums are value types, the field gets its own copy and does not follow
                ' later changes to the caller's variable.
                Me.new_LawInterestsStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_LawInterestsStatus() As Integer
            Get
                Return Me.new_LawInterestsStatusField
            End Get
            Set
                ' A status outside the values the server expects is stored and sent here
                ' unchanged.
                Me.new_LawInterestsStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_InventoryRequest
        Inherits Request
        
        ''' <summary>
        ''' Guid of the record whose state is changed; being a value type, it cannot be set to
        ''' Nothing.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' State held in the record type's enum; its zero value applies until a setter runs.
        ''' </summary>
        Private new_InventoryStateField As New_InventoryState
        
        ''' <summary>
        ''' The numeric status is separate from the state, and neither setter updates the other.
        ''' </summary>
        Private new_InventoryStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_InventoryState() As New_InventoryState
            Get
                Return Me.new_InventoryStateField
            End Get
            Set
                ' No side effects beyond the assignment, so the setter is safe to call repeatedly
                ' while a caller builds the request.
                Me.new_InventoryStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_InventoryStatus() As Integer
            Get
                Return Me.new_InventoryStatusField
            End Get
            Set
                ' Example: passing 3 stores 3 and serializes as a status element with text 3, with
                ' no lookup in between.
                Me.new_InventoryStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_InterestsRequest
        Inherits Request
        
        ''' <summary>
        ''' Same Guid-keyed layout; the class adds no constructor, so every value starts at its type
        ''' default.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Typed as New_InterestsState; an Integer reaching it under Option Strict Off keeps its
        ''' number even when the enum has no such member.
        ''' </summary>
        Private new_InterestsStateField As New_InterestsState
        
        ''' <summary>
        ''' Default 0 until assigned, and that 0 is still written when the request is serialized.
        ''' </summary>
        Private new_InterestsStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_InterestsState() As New_InterestsState
            Get
                Return Me.new_InterestsStateField
            End Get
            Set
                ' Last write wins; a later assignment fully replaces the earlier state.
                Me.new_InterestsStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_InterestsStatus() As Integer
            Get
                Return Me.new_InterestsStatusField
            End Get
            Set
                ' Unchecked assignment, so an invalid pairing with the state fails, if at all,
                ' beyond this class.
                Me.new_InterestsStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_InstalledProductRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing Guid for EntityId; the Field suffix keeps it distinct from the property in
        ''' case-insensitive VB.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Holds the New_InstalledProductState value that XmlSerializer writes as that enum
        ''' member's XML name.
        ''' </summary>
        Private new_InstalledProductStateField As New_InstalledProductState
        
        ''' <summary>
        ''' Integer status with no limits and no link to the state field.
        ''' </summary>
        Private new_InstalledProductStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_InstalledProductState() As New_InstalledProductState
            Get
                Return Me.new_InstalledProductStateField
            End Get
            Set
                ' Stores the enum as given; a value that is not one of its members is accepted
                ' here and rejected only when serialized.
                Me.new_InstalledProductStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_InstalledProductStatus() As Integer
            Get
                Return Me.new_InstalledProductStatusField
            End Get
            Set
                ' Any Integer is kept as is, so whether it is valid depends on what the caller
                ' passes.
                Me.new_InstalledProductStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_HCPContactRequest
        Inherits Request
        
        ''' <summary>
        ''' The Guid carried is the only record reference in this request.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The enum's zero value is what an untouched request holds and what it serializes.
        ''' </summary>
        Private new_HCPContactStateField As New_HCPContactState
        
        ''' <summary>
        ''' Always emitted, so leaving this unset is the same as sending 0.
        ''' </summary>
        Private new_HCPContactStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_HCPContactState() As New_HCPContactState
            Get
                Return Me.new_HCPContactStateField
            End Get
            Set
                ' Plain store; the class enforces no order between setting state and status.
                Me.new_HCPContactStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_HCPContactStatus() As Integer
            Get
                Return Me.new_HCPContactStatusField
            End Get
            Set
                ' No range check, so negative numbers pass through as well.
                Me.new_HCPContactStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_CrossSellSuggestionsRequest
        Inherits Request
        
        ''' <summary>
        ''' Same three-value layout as the neighbouring requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The square brackets only escape the identifier, so the field has the same enum type the
        ''' bracketed property below declares.
        ''' </summary>
        Private new_CrossSellSuggestionsStateField As [New_CrossSellSuggestionsState]
        
        ''' <summary>
        ''' Status number sent beside the state, with no check that the two match.
        ''' </summary>
        Private new_CrossSellSuggestionsStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_CrossSellSuggestionsState() As [New_CrossSellSuggestionsState]
            Get
                ' Returns the stored value; the brackets on the property type do not change what
                ' is serialized.
                Return Me.new_CrossSellSuggestionsStateField
            End Get
            Set
                Me.new_CrossSellSuggestionsStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_CrossSellSuggestionsStatus() As Integer
            Get
                Return Me.new_CrossSellSuggestionsStatusField
            End Get
            Set
                ' Stores the caller's number unchanged.
                Me.new_CrossSellSuggestionsStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_CriteriaRequest
        Inherits Request
        
        ''' <summary>
        ''' Guid value type, so the request always carries some id, set or not.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The state enum belongs to this request type only; another type's state enum can be
        ''' assigned only through a conversion.
        ''' </summary>
        Private new_CriteriaStateField As New_CriteriaState
        
        ''' <summary>
        ''' Integer status, written out on every serialization.
        ''' </summary>
        Private new_CriteriaStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_CriteriaState() As New_CriteriaState
            Get
                Return Me.new_CriteriaStateField
            End Get
            Set
                ' An unknown enum name in incoming XML makes deserialization fail before this
                ' setter is reached.
                Me.new_CriteriaStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_CriteriaStatus() As Integer
            Get
                Return Me.new_CriteriaStatusField
            End Get
            Set
                ' Last assignment wins; no check against the state.
                Me.new_CriteriaStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_CampaignHistoryRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing field for the target record's Guid.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Starts at New_CampaignHistoryState's zero value until assigned.
        ''' </summary>
        Private new_CampaignHistoryStateField As New_CampaignHistoryState
        
        ''' <summary>
        ''' Plain Integer status, kept apart from the state.
        ''' </summary>
        Private new_CampaignHistoryStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_CampaignHistoryState() As New_CampaignHistoryState
            Get
                Return Me.new_CampaignHistoryStateField
            End Get
            Set
                ' Stores the state without touching the status, so both must be set to change a
                ' record fully.
                Me.new_CampaignHistoryStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_CampaignHistoryStatus() As Integer
            Get
                Return Me.new_CampaignHistoryStatusField
            End Get
            Set
                ' Any Integer is accepted and later serialized as a number.
                Me.new_CampaignHistoryStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_AuthoredRequest
        Inherits Request
        
        ''' <summary>
        ''' The id Guid is copied in by value and is never Nothing.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The typed enum limits the compiler's suggestions, but Option Strict Off still lets an
        ''' Integer be assigned without a cast.
        ''' </summary>
        Private new_AuthoredStateField As New_AuthoredState
        
        ''' <summary>
        ''' Always serialized, since it has no Specified companion.
        ''' </summary>
        Private new_AuthoredStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_AuthoredState() As New_AuthoredState
            Get
                Return Me.new_AuthoredStateField
            End Get
            Set
                ' Stores without validation; whether the state is valid is left to the caller.
                Me.new_AuthoredStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_AuthoredStatus() As Integer
            Get
                Return Me.new_AuthoredStatusField
            End Get
            Set
                ' No link to the state; mismatched values are stored as given.
                Me.new_AuthoredStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_AttributesRequest
        Inherits Request
        
        ''' <summary>
        ''' Same Guid-keyed layout as the other typed requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized by the enum member's name, so the XML text depends on how New_AttributesState
        ''' names its members.
        ''' </summary>
        Private new_AttributesStateField As New_AttributesState
        
        ''' <summary>
        ''' Default 0 until set, and sent either way.
        ''' </summary>
        Private new_AttributesStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_AttributesState() As New_AttributesState
            Get
                Return Me.new_AttributesStateField
            End Get
            Set
                ' Replaces any earlier state value.
                Me.new_AttributesStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_AttributesStatus() As Integer
            Get
                Return Me.new_AttributesStatusField
            End Get
            Set
                ' Unchecked Integer assignment.
                Me.new_AttributesStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateNew_AttendedRequest
        Inherits Request
        
        ''' <summary>
        ''' The Guid is the sole record reference in this request.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' An untouched request carries the enum's zero value.
        ''' </summary>
        Private new_AttendedStateField As New_AttendedState
        
        ''' <summary>
        ''' Status and state are stored independently.
        ''' </summary>
        Private new_AttendedStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_AttendedState() As New_AttendedState
            Get
                Return Me.new_AttendedStateField
            End Get
            Set
                ' Plain store, with no event and no side effect.
                Me.new_AttendedStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property New_AttendedStatus() As Integer
            Get
                Return Me.new_AttendedStatusField
            End Get
            Set
                ' Accepts any Integer, negative values included.
                Me.new_AttendedStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateListRequest
        Inherits Request
        
        ''' <summary>
        ''' From here the requests target record types whose enum names carry no New_ prefix, but
        ''' the three-value layout is the same.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The property below shares the ListState name, and VB still reads this declaration as the
        ''' enum type.
        ''' </summary>
        Private listStateField As ListState
        
        ''' <summary>
        ''' Integer status paired with ListState only by the caller.
        ''' </summary>
        Private listStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListState() As ListState
            Get
                Return Me.listStateField
            End Get
            Set
                ' An unknown name in incoming XML fails deserialization before this setter runs.
                Me.listStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListStatus() As Integer
            Get
                Return Me.listStatusField
            End Get
            Set
                ' Stored as given, with no validation.
                Me.listStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateLetterRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing Guid; the Field suffix avoids a case-insensitive clash with EntityId.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Starts at LetterState's zero value.
        ''' </summary>
        Private letterStateField As LetterState
        
        ''' <summary>
        ''' Always emitted as a number in the XML.
        ''' </summary>
        Private letterStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetterState() As LetterState
            Get
                Return Me.letterStateField
            End Get
            Set
                ' Last write wins.
                Me.letterStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LetterStatus() As Integer
            Get
                Return Me.letterStatusField
            End Get
            Set
                ' Any Integer is stored unchanged.
                Me.letterStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateLeadRequest
        Inherits Request
        
        ''' <summary>
        ''' Same Guid-keyed layout as the other requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Typed LeadState; an out-of-range number assigned under Option Strict Off is stored here
        ''' and rejected by XmlSerializer when written.
        ''' </summary>
        Private leadStateField As LeadState
        
        ''' <summary>
        ''' Status number kept separate from the state.
        ''' </summary>
        Private leadStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LeadState() As LeadState
            Get
                Return Me.leadStateField
            End Get
            Set
                ' Plain store with no check.
                Me.leadStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LeadStatus() As Integer
            Get
                Return Me.leadStatusField
            End Get
            Set
                ' No check against LeadState.
                Me.leadStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateKbArticleRequest
        Inherits Request
        
        ''' <summary>
        ''' The id is a value-type Guid and is never Nothing.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized by KbArticleState member name.
        ''' </summary>
        Private kbArticleStateField As KbArticleState
        
        ''' <summary>
        ''' Defaults to 0 and is sent even when unset.
        ''' </summary>
        Private kbArticleStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property KbArticleState() As KbArticleState
            Get
                Return Me.kbArticleStateField
            End Get
            Set
                ' Replaces any earlier value.
                Me.kbArticleStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property KbArticleStatus() As Integer
            Get
                Return Me.kbArticleStatusField
            End Get
            Set
                ' Accepted without a range check.
                Me.kbArticleStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateInvoiceRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing Guid for the targeted record.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Starts at InvoiceState's zero value.
        ''' </summary>
        Private invoiceStateField As InvoiceState
        
        ''' <summary>
        ''' The status Integer has no link to the state in this class.
        ''' </summary>
        Private invoiceStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceState() As InvoiceState
            Get
                Return Me.invoiceStateField
            End Get
            Set
                ' Plain store with no validation.
                Me.invoiceStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceStatus() As Integer
            Get
                Return Me.invoiceStatusField
            End Get
            Set
                ' Any Integer passes.
                Me.invoiceStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateIncidentResolutionRequest
        Inherits Request
        
        ''' <summary>
        ''' Same three-value layout as the other requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The property below shares the IncidentResolutionState name; this declaration still
        ''' resolves to the enum type.
        ''' </summary>
        Private incidentResolutionStateField As IncidentResolutionState
        
        ''' <summary>
        ''' Always serialized as a number.
        ''' </summary>
        Private incidentResolutionStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IncidentResolutionState() As IncidentResolutionState
            Get
                Return Me.incidentResolutionStateField
            End Get
            Set
                ' Last assignment wins.
                Me.incidentResolutionStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IncidentResolutionStatus() As Integer
            Get
                Return Me.incidentResolutionStatusField
            End Get
            Set
                ' No check that the status fits the state.
                Me.incidentResolutionStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateIncidentRequest
        Inherits Request
        
        ''' <summary>
        ''' Guid value type, copied in and out by value.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Starts at IncidentState's zero value, kept distinct from IncidentResolutionState.
        ''' </summary>
        Private incidentStateField As IncidentState
        
        ''' <summary>
        ''' Integer status stored on its own.
        ''' </summary>
        Private incidentStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IncidentState() As IncidentState
            Get
                Return Me.incidentStateField
            End Get
            Set
                ' Plain store; the status is left untouched.
                Me.incidentStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IncidentStatus() As Integer
            Get
                Return Me.incidentStatusField
            End Get
            Set
                ' Any number is stored unchanged.
                Me.incidentStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateFaxRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing Guid for EntityId.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized by FaxState member name.
        ''' </summary>
        Private faxStateField As FaxState
        
        ''' <summary>
        ''' Default 0 until set, and always emitted.
        ''' </summary>
        Private faxStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FaxState() As FaxState
            Get
                Return Me.faxStateField
            End Get
            Set
                ' Replaces the prior state.
                Me.faxStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FaxStatus() As Integer
            Get
                Return Me.faxStatusField
            End Get
            Set
                ' Unchecked Integer.
                Me.faxStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateEmailRequest
        Inherits Request
        
        ''' <summary>
        ''' Same Guid-keyed layout.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Starts at EmailState's zero value until assigned.
        ''' </summary>
        Private emailStateField As EmailState
        
        ''' <summary>
        ''' Status is kept independent of the state.
        ''' </summary>
        Private emailStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailState() As EmailState
            Get
                Return Me.emailStateField
            End Get
            Set
                ' Plain store with no side effects.
                Me.emailStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailStatus() As Integer
            Get
                Return Me.emailStatusField
            End Get
            Set
                ' Accepts any Integer.
                Me.emailStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateDynamicEntityRequest
        Inherits Request
        
        ''' <summary>
        ''' Unlike the other requests, the target is a Moniker object rather than a bare Guid, so
        ''' this field holds whatever Moniker the caller supplies.
        ''' </summary>
        Private entityField As Moniker
        
        ''' <summary>
        ''' The state is a String rather than an enum, so no compiler check limits its value. A
        ''' Nothing string makes XmlSerializer omit the element, while an empty string still writes
        ''' an empty element.
        ''' </summary>
        Private stateField As String
        
        ''' <summary>
        ''' Integer status, the one value typed the same way as in the other requests.
        ''' </summary>
        Private statusField As Integer
        
        '''<remarks/>
        Public Property Entity() As Moniker
            Get
                Return Me.entityField
            End Get
            Set
                ' Stores the caller's Moniker as given.
                Me.entityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                ' Accepts any text, including Nothing; checking it against the record's state
                ' names is left to the caller.
                Me.stateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                ' Unchecked Integer, always serialized.
                Me.statusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateDiscountTypeRequest
        Inherits Request
        
        ''' <summary>
        ''' Back to the Guid-keyed layout of the typed requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Starts at DiscountTypeState's zero value.
        ''' </summary>
        Private discountTypeStateField As DiscountTypeState
        
        ''' <summary>
        ''' Always written as a number.
        ''' </summary>
        Private discountTypeStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscountTypeState() As DiscountTypeState
            Get
                Return Me.discountTypeStateField
            End Get
            Set
                ' Last write wins.
                Me.discountTypeStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscountTypeStatus() As Integer
            Get
                Return Me.discountTypeStatusField
            End Get
            Set
                ' No range or pairing check.
                Me.discountTypeStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateContractRequest
        Inherits Request
        
        ''' <summary>
        ''' Backing Guid; the Field suffix avoids a clash with the EntityId property.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Serialized by ContractState member name.
        ''' </summary>
        Private contractStateField As ContractState
        
        ''' <summary>
        ''' Status kept separate from the state.
        ''' </summary>
        Private contractStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContractState() As ContractState
            Get
                Return Me.contractStateField
            End Get
            Set
                ' Plain store.
                Me.contractStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContractStatus() As Integer
            Get
                Return Me.contractStatusField
            End Get
            Set
                ' Any Integer passes.
                Me.contractStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class SetStateContractDetailRequest
        Inherits Request
        
        ''' <summary>
        ''' Same three-value layout as the other typed requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' Kept distinct from ContractState; it uses its own enum type.
        ''' </summary>
        Private contractDetailStateField As ContractDetailState
        
        ''' <summary>
        ''' Defaults to 0 and is always sent.
        ''' </summary>
        Private contractDetailStatusField As Integer
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContractDetailState() As ContractDetailState
            Get
                Return Me.contractDetailStateField
            End Get
            Set
                ' Replaces the earlier value without validation.
                Me.contractDetailStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ContractDetailStatus() As Integer
            Get
                Return Me.contractDetailStatusField
            End Get
            Set
                ' Stored as given; the class never checks it against ContractDetailState.
                Me.contractDetailStatusField = value
            End Set
        End Property
    End Class
    
End Namespace

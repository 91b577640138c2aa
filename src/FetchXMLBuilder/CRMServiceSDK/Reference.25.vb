' Declares the enumerations and completion-handler delegates that two web-service client
' namespaces use to exchange typed values with the CRM service over SOAP. Each enum carries an
' XmlType namespace that matches the schema defining it, so XmlSerializer moves its values as
' member names rather than numbers. The delegates give the signatures for handlers of
' asynchronous-call completion events, one per operation. The types share no state and need no
' call order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' XmlSerializer writes and reads each member by its name, so renaming a member breaks matching
    ''' with the service's text. The numbers matter only inside .NET: for example, casting 3 gives
    ''' Fulfilled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum SalesOrderState
        
        Active = 0
        
        Submitted = 1
        
        Canceled = 2
        
        Fulfilled = 3
        
        Invoiced = 4
    End Enum
    
    ''' <summary>
    ''' SearchDirection and TimeCode belong to the scheduling schema namespace rather than the
    ''' web-services one. The XmlType namespace must stay as declared, or elements of these types
    ''' will not bind during deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
    Public Enum SearchDirection
        
        Forward = 0
        
        Backward = 1
    End Enum
    
    ''' <summary>
    ''' User and Team are the only members, so a name from the service that matches neither makes
    ''' XmlSerializer throw while reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Public Enum SecurityPrincipalType
        
        User = 0
        
        Team = 1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum ServiceAppointmentState
        
        Open = 0
        
        Closed = 1
        
        Canceled = 2
        
        Scheduled = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum SystemUserState
        
        Active = 0
        
        Inactive = 1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum TargetFieldType
        
        ''' <summary>
        ''' Without the Flags attribute the members are exclusive choices. All is the value 0, not a
        ''' combination of the other three.
        ''' </summary>
        All = 0
        
        ValidForCreate = 1
        
        ValidForUpdate = 2
        
        ValidForRead = 3
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum TaskState
        
        Open = 0
        
        Completed = 1
        
        Canceled = 2
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Scheduling")>  _
    Public Enum TimeCode
        
        Available = 0
        
        Busy = 1
        
        Unavailable = 2
        
        Filter = 3
    End Enum
    
    ''' <summary>
    ''' Update completion carries the plain AsyncCompletedEventArgs. A handler learns only whether
    ''' the call finished, failed (Error is set) or was cancelled, and no result value comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub UpdateCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum UserQueryState
        
        Active = 0
        
        Inactive = 1
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum WFProcessInstanceState
        
        Initial = 0
        
        Active = 1
        
        Waiting = 2
        
        Paused = 3
        
        Completed = 4
        
        Aborted = 5
        
        Failure = 6
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Enum WFProcessState
        
        Active = 0
        
        Inactive = 1
        
        Disabled = 2
    End Enum
    
End Namespace

Namespace FetchXMLBuilder.MetaDataServiceSDK
    
    ''' <summary>
    ''' None is 0, the default of any field of this type, so a field that is never assigned reads as
    ''' None.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Enum AttributeRequiredLevel
        
        None = 0
        
        SystemRequired = 1
        
        Required = 2
        
        Recommended = 3
        
        ''' <summary>
        ''' The brackets escape the VB keyword ReadOnly. The member name, and so its XML text, is
        ''' ReadOnly without brackets.
        ''' </summary>
        [ReadOnly] = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Enum AttributeType
        
        ''' <summary>
        ''' Boolean, Decimal, Float, Integer, String and Virtual are bracketed because they are VB
        ''' keywords. The serialized names have no brackets.
        ''' </summary>
        [Boolean] = 0
        
        Customer = 1
        
        DateTime = 2
        
        [Decimal] = 3
        
        [Float] = 4
        
        [Integer] = 5
        
        Internal = 6
        
        Lookup = 7
        
        Memo = 8
        
        Money = 9
        
        Owner = 10
        
        PartyList = 11
        
        Picklist = 12
        
        PrimaryKey = 13
        
        State = 14
        
        Status = 15
        
        [String] = 16
        
        UniqueIdentifier = 17
        
        [Virtual] = 18
        
        CalendarRules = 19
    End Enum
    
    ''' <summary>
    ''' As a Flags enum, a combined value is written by XmlSerializer as space-separated member
    ''' names. For example, PrimaryName Or ValidForGrid is 2 + 32 = 34 and goes out as PrimaryName
    ''' ValidForGrid. None is 1, not 0, so it is a bit like the rest and can combine with them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata"),  _
     System.FlagsAttribute()>  _
    Public Enum DisplayMasks
        
        None = 1
        
        PrimaryName = 2
        
        ObjectTypeCode = 4
        
        ValidForAdvancedFind = 8
        
        ValidForForm = 16
        
        ValidForGrid = 32
        
        RequiredForForm = 64
        
        RequiredForGrid = 128
    End Enum
    
    ''' <summary>
    ''' All is its own bit, 16, not the union of the other members, which would be 1 + 2 + 4 + 8 =
    ''' 15. So All alone tests false for IncludeAttributes: 16 And 2 = 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.FlagsAttribute()>  _
    Public Enum EntityFlags
        
        EntityOnly = 1
        
        IncludeAttributes = 2
        
        IncludeRelationships = 4
        
        IncludePrivileges = 8
        
        All = 16
    End Enum
    
    ''' <summary>
    ''' Handlers of the timestamp completion event are typed to GetTimestampCompletedEventArgs, so
    ''' the operation's outcome arrives without a cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub GetTimestampCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimestampCompletedEventArgs)
    
    ''' <summary>
    ''' MetadataFlags has the same bit layout as EntityFlags, but its first member is EntitiesOnly
    ''' and All is again a separate bit, 16. The two are distinct types, so a value of one must be
    ''' cast to pass as the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.FlagsAttribute()>  _
    Public Enum MetadataFlags
        
        EntitiesOnly = 1
        
        IncludeAttributes = 2
        
        IncludeRelationships = 4
        
        IncludePrivileges = 8
        
        All = 16
    End Enum
    
    ''' <summary>
    ''' Each ownership kind is a single bit, so kinds can be combined. For example, UserOwned Or
    ''' BusinessOwned = 2 + 4 = 6 is serialized as UserOwned BusinessOwned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata"),  _
     System.FlagsAttribute()>  _
    Public Enum OwnershipTypes
        
        UnOwned = 1
        
        UserOwned = 2
        
        BusinessOwned = 4
        
        OrgOwned = 8
    End Enum
    
    ''' <summary>
    ''' Each retrieve operation has its own handler delegate and arguments type. A subscriber to one
    ''' completion event cannot be attached to another without a matching signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub RetrieveAttributeMetadataCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveAttributeMetadataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub RetrieveEntityMetadataCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveEntityMetadataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")>  _
    Public Delegate Sub RetrieveMetadataCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveMetadataCompletedEventArgs)
    
End Namespace

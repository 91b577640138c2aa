' Provides a SOAP client for a metadata web service, together with the XML-serializable classes
' its replies are read into. MetadataService sends each of its four operations in two ways. Invoke
' blocks and casts the first result. InvokeAsync returns at once and later raises a matching
' Completed event through a callback that is created once and then reused. The Url and
' UseDefaultCredentials properties share a flag that records whether default credentials were
' chosen by the caller or only switched on by the constructor for a localhost URL. Replies nest as
' follows: Metadata holds entities, each entity holds attributes, relationships and privileges,
' and attributes and options are base classes whose derived types are selected from xsi:type when
' the XML is read.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.MetaDataServiceSDK
    
    ''' <summary>
    ''' Proxy built on SoapHttpClientProtocol, which serializes the arguments into a SOAP envelope,
    ''' posts it over HTTP to Url and deserializes the reply. The binding attribute ties every
    ''' operation below to the same SOAP binding and namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MetadataServiceSoap", [Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class MetadataService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for asynchronous RetrieveMetadata calls. It stays Nothing until the
        ''' first such call, which creates it, and every later call reuses it.
        ''' </summary>
        Private RetrieveMetadataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for RetrieveEntityMetadataAsync. It is created on that method's
        ''' first call and reused after that.
        ''' </summary>
        Private RetrieveEntityMetadataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for RetrieveAttributeMetadataAsync. It is created lazily in the same
        ''' way as the others.
        ''' </summary>
        Private RetrieveAttributeMetadataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for GetTimestampAsync. It is created lazily in the same way as the
        ''' others.
        ''' </summary>
        Private GetTimestampOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when the credential choice should be left alone. It is False only in one case: the
        ''' constructor itself turned on default credentials for a localhost URL and nobody has
        ''' assigned UseDefaultCredentials since. The Url setter reads this flag to decide whether
        ''' it may undo that automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The address comes from application settings and is assigned through the shadowed Url
            ' setter. That setter only changes credentials when the previous base URL was a
            ' localhost one, so this first assignment just stores the address.
            Me.Url = Global.My.MySettings.Default.FetchXMLBuilder_MetaDataServiceSDK_MetadataService
            ' A localhost address on port 1024 or above gets default credentials automatically.
            ' Any other address leaves the credential choice to the caller.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed setter, and that setter sets
                ' useDefaultCredentialsSetExplicitly to True. The next line must therefore run
                ' afterwards to turn the flag back to False. Swapping the two lines would leave
                ' the flag True, and a later move to a remote URL would keep sending default
                ' credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the credentials count as explicitly chosen. As a result,
                ' the Url setter never clears them later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can also reset credentials that the
        ''' constructor turned on automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when three conditions all hold: the old address was
                ' localhost, the flag is False, and the new address is not localhost. Example: the
                ' constructor reads a localhost address on port 8080 and turns on default
                ' credentials. Assigning a remote host later turns them off. Assigning another
                ' localhost address on port 9000 keeps them on. Once a caller has set
                ' UseDefaultCredentials, nothing here changes it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, not the shadowed one. That keeps the
                    ' flag False, so the automatic reset is still recorded as not chosen by the
                    ' caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check has to read
                ' the old address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment by a caller, True or False, marks the
        ''' credentials as explicit and protects them from the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on, changing Url never touches credentials again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event RetrieveMetadataCompleted As RetrieveMetadataCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveEntityMetadataCompleted As RetrieveEntityMetadataCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveAttributeMetadataCompleted As RetrieveAttributeMetadataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimestampCompleted As GetTimestampCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/RetrieveMetadata", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveMetadata(ByVal flags As MetadataFlags) As Metadata
            ' Sends a RetrieveMetadata request carrying flags. The SoapDocumentMethod attribute
            ' above makes it document/literal with wrapped parameters. Invoke blocks until the
            ' reply arrives. A SOAP fault or HTTP failure surfaces as an exception here, never as
            ' a Nothing result.
            Dim results() As Object = Me.Invoke("RetrieveMetadata", New Object() {flags})
            ' The reply's single return value is element 0. CType only narrows it to Metadata, so
            ' a reply with no body value gives Nothing.
            Return CType(results(0),Metadata)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetrieveMetadataAsync(ByVal flags As MetadataFlags)
            ' Convenience overload that passes Nothing as the user state.
            Me.RetrieveMetadataAsync(flags, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetrieveMetadataAsync(ByVal flags As MetadataFlags, ByVal userState As Object)
            ' The delegate is made only once and then reused for every later call. All pending
            ' calls therefore share one callback, and each is told apart by the completion
            ' arguments it receives.
            If (Me.RetrieveMetadataOperationCompleted Is Nothing) Then
                Me.RetrieveMetadataOperationCompleted = AddressOf Me.OnRetrieveMetadataOperationCompleted
            End If
            ' Returns at once without waiting for the reply. When the call ends the base class
            ' invokes the stored SendOrPostCallback with an InvokeCompletedEventArgs, which
            ' reaches OnRetrieveMetadataOperationCompleted. userState is also the key that
            ' CancelAsync matches.
            Me.InvokeAsync("RetrieveMetadata", New Object() {flags}, Me.RetrieveMetadataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion argument into a RetrieveMetadataCompleted event. The error
        ''' and cancellation flag travel with the results, so a handler can tell a failed or
        ''' cancelled call from a finished one.
        ''' </summary>
        Private Sub OnRetrieveMetadataOperationCompleted(ByVal arg As Object)
            ' RetrieveMetadataCompletedEvent is the hidden delegate field that VB creates for the
            ' event. When no handler is attached, the reply is discarded without any cast.
            If (Not (Me.RetrieveMetadataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class always passes an InvokeCompletedEventArgs here, so the CType
                ' cannot fail. The results array, error, cancelled flag and user state are copied
                ' into the typed arguments unchanged.
                RaiseEvent RetrieveMetadataCompleted(Me, New RetrieveMetadataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/RetrieveEntityMetadata", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveEntityMetadata(ByVal entityName As String, ByVal flags As EntityFlags) As EntityMetadata
            ' Asks for one entity by its name. flags are passed as the second wrapped parameter,
            ' and both arguments are placed in the order the operation expects.
            Dim results() As Object = Me.Invoke("RetrieveEntityMetadata", New Object() {entityName, flags})
            ' The reply is cast to EntityMetadata, and a missing body value comes back as Nothing.
            Return CType(results(0),EntityMetadata)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetrieveEntityMetadataAsync(ByVal entityName As String, ByVal flags As EntityFlags)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.RetrieveEntityMetadataAsync(entityName, flags, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetrieveEntityMetadataAsync(ByVal entityName As String, ByVal flags As EntityFlags, ByVal userState As Object)
            ' Creates the shared completion delegate on the first asynchronous entity request.
            If (Me.RetrieveEntityMetadataOperationCompleted Is Nothing) Then
                Me.RetrieveEntityMetadataOperationCompleted = AddressOf Me.OnRetrieveEntityMetadataOperationCompleted
            End If
            ' Packs the entity name and flags in the same order as the synchronous call. The reply
            ' is delivered through OnRetrieveEntityMetadataOperationCompleted.
            Me.InvokeAsync("RetrieveEntityMetadata", New Object() {entityName, flags}, Me.RetrieveEntityMetadataOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveEntityMetadataOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached, so completions with no listener
            ' are dropped.
            If (Not (Me.RetrieveEntityMetadataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RetrieveEntityMetadataCompleted(Me, New RetrieveEntityMetadataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/RetrieveAttributeMetadata", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveAttributeMetadata(ByVal entityName As String, ByVal attributeName As String) As AttributeMetadata
            ' Looks up one attribute on a named entity. The declared return type is the base
            ' AttributeMetadata, but the object may be any derived type listed by XmlInclude on
            ' that class, so callers test it with TypeOf before reading type-specific members.
            Dim results() As Object = Me.Invoke("RetrieveAttributeMetadata", New Object() {entityName, attributeName})
            Return CType(results(0),AttributeMetadata)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetrieveAttributeMetadataAsync(ByVal entityName As String, ByVal attributeName As String)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.RetrieveAttributeMetadataAsync(entityName, attributeName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetrieveAttributeMetadataAsync(ByVal entityName As String, ByVal attributeName As String, ByVal userState As Object)
            ' Creates the shared completion delegate for attribute requests the first time one is
            ' made.
            If (Me.RetrieveAttributeMetadataOperationCompleted Is Nothing) Then
                Me.RetrieveAttributeMetadataOperationCompleted = AddressOf Me.OnRetrieveAttributeMetadataOperationCompleted
            End If
            ' The entity name goes first and the attribute name second, matching the synchronous
            ' call.
            Me.InvokeAsync("RetrieveAttributeMetadata", New Object() {entityName, attributeName}, Me.RetrieveAttributeMetadataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion the same way as the other operations, and does nothing when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnRetrieveAttributeMetadataOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetrieveAttributeMetadataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RetrieveAttributeMetadataCompleted(Me, New RetrieveAttributeMetadataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/GetTimestamp", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimestamp() As String
            ' New Object(-1) {} is a zero-length array, because the upper bound is -1. The
            ' operation takes no parameters, and an empty array, not Nothing, is passed.
            Dim results() As Object = Me.Invoke("GetTimestamp", New Object(-1) {})
            ' The timestamp is returned as a plain string, the same type as Metadata.Timestamp, so
            ' the two values can be compared as text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTimestampAsync()
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.GetTimestampAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTimestampAsync(ByVal userState As Object)
            ' Creates the shared completion delegate the first time a timestamp request is made.
            If (Me.GetTimestampOperationCompleted Is Nothing) Then
                Me.GetTimestampOperationCompleted = AddressOf Me.OnGetTimestampOperationCompleted
            End If
            ' Sends an empty argument array here too, in the same way as the synchronous
            ' GetTimestamp.
            Me.InvokeAsync("GetTimestamp", New Object(-1) {}, Me.GetTimestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion into a GetTimestampCompleted event when a handler is attached.
        ''' </summary>
        Private Sub OnGetTimestampOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTimestampCompleted(Me, New GetTimestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Passes the call through to the base class. A pending asynchronous call started with
            ' the same userState is cancelled, and its Completed event then reports Cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address points at a local development service. It returns True only
        ''' when the host text is localhost, compared without case, and the port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' When no address is given the result is False, so no check or credential change
            ' happens.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri needs an absolute URI. A relative or malformed string throws
            ' UriFormatException, and that exception passes out of the constructor or the Url
            ' setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class Metadata
        
        ''' <summary>
        ''' Entities are serialized as a wrapper element holding one Entity element per item.
        ''' IsNullable False means Nothing items are left out rather than written as nil. When the
        ''' wrapper element is absent, the array stays Nothing.
        ''' </summary>
        Private entitiesField() As EntityMetadata
        
        ''' <summary>
        ''' The service's timestamp comes back with the full metadata as plain text, and the same
        ''' kind of value that GetTimestamp returns on its own.
        ''' </summary>
        Private timestampField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Entity", IsNullable:=false)>  _
        Public Property Entities() As EntityMetadata()
            Get
                Return Me.entitiesField
            End Get
            Set
                Me.entitiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Timestamp() As String
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class EntityMetadata
        
        ''' <summary>
        ''' Describes one entity. Its Attributes, ReferencesFrom, ReferencesTo and Privileges arrays
        ''' carry the nested metadata, and each is Nothing when its wrapper element is absent from
        ''' the reply.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' A plain Integer. When the element is missing from the XML, it keeps the default value of
        ''' 0.
        ''' </summary>
        Private objectTypeCodeField As Integer
        
        Private displayNameField As String
        
        Private displayCollectionNameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Paired with isCustomEntityFieldSpecified. The serializer writes IsCustomEntity only when
        ''' that flag is True, and on reading it sets the flag to True when the element is present.
        ''' </summary>
        Private isCustomEntityField As Boolean
        
        ''' <summary>
        ''' Lets a caller tell False apart from not sent. Without checking this flag, a missing
        ''' element reads as False.
        ''' </summary>
        Private isCustomEntityFieldSpecified As Boolean
        
        ''' <summary>
        ''' Uses the same Specified pairing as IsCustomEntity, through isCustomizableFieldSpecified
        ''' below.
        ''' </summary>
        Private isCustomizableField As Boolean
        
        ''' <summary>
        ''' Set by the serializer when IsCustomizable is present. A caller building a request must
        ''' set it to True for IsCustomizable to be written at all.
        ''' </summary>
        Private isCustomizableFieldSpecified As Boolean
        
        Private reportViewNameField As String
        
        Private primaryFieldField As String
        
        Private primaryKeyField As String
        
        Private ownershipTypeField As OwnershipTypes
        
        ''' <summary>
        ''' The items are Attribute elements. Each one may deserialize as a derived type chosen by
        ''' xsi:type, so this array can hold a mix of attribute classes.
        ''' </summary>
        Private attributesField() As AttributeMetadata
        
        ''' <summary>
        ''' Relationship items are serialized under the element name From.
        ''' </summary>
        Private referencesFromField() As RelationshipMetadata
        
        ''' <summary>
        ''' Relationship items are serialized under the element name To. Both lists use the same
        ''' RelationshipMetadata class.
        ''' </summary>
        Private referencesToField() As RelationshipMetadata
        
        ''' <summary>
        ''' Privilege items are serialized under the element name Privilege, and Nothing items are
        ''' skipped.
        ''' </summary>
        Private privilegesField() As SecurityPrivilege
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ObjectTypeCode() As Integer
            Get
                Return Me.objectTypeCodeField
            End Get
            Set
                Me.objectTypeCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayCollectionName() As String
            Get
                Return Me.displayCollectionNameField
            End Get
            Set
                Me.displayCollectionNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCustomEntity() As Boolean
            Get
                Return Me.isCustomEntityField
            End Get
            Set
                Me.isCustomEntityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsCustomEntitySpecified() As Boolean
            Get
                ' XmlIgnore keeps the Specified flag itself out of the XML. It only controls
                ' whether IsCustomEntity is written.
                Return Me.isCustomEntityFieldSpecified
            End Get
            Set
                Me.isCustomEntityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCustomizable() As Boolean
            Get
                Return Me.isCustomizableField
            End Get
            Set
                Me.isCustomizableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsCustomizableSpecified() As Boolean
            Get
                ' Returns the presence flag for IsCustomizable. XmlIgnore keeps it out of the XML
                ' in the same way.
                Return Me.isCustomizableFieldSpecified
            End Get
            Set
                Me.isCustomizableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReportViewName() As String
            Get
                Return Me.reportViewNameField
            End Get
            Set
                Me.reportViewNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrimaryField() As String
            Get
                Return Me.primaryFieldField
            End Get
            Set
                Me.primaryFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrimaryKey() As String
            Get
                Return Me.primaryKeyField
            End Get
            Set
                Me.primaryKeyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OwnershipType() As OwnershipTypes
            Get
                Return Me.ownershipTypeField
            End Get
            Set
                Me.ownershipTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Attribute", IsNullable:=false)>  _
        Public Property Attributes() As AttributeMetadata()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("From", IsNullable:=false)>  _
        Public Property ReferencesFrom() As RelationshipMetadata()
            Get
                Return Me.referencesFromField
            End Get
            Set
                Me.referencesFromField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("To", IsNullable:=false)>  _
        Public Property ReferencesTo() As RelationshipMetadata()
            Get
                Return Me.referencesToField
            End Get
            Set
                Me.referencesToField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Privilege", IsNullable:=false)>  _
        Public Property Privileges() As SecurityPrivilege()
            Get
                Return Me.privilegesField
            End Get
            Set
                Me.privilegesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StatusAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DecimalAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MoneyAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StateAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PicklistAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IntegerAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FloatAttributeMetadata)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StringAttributeMetadata)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class AttributeMetadata
        
        ''' <summary>
        ''' Base class for every attribute description. The XmlInclude attributes on the class tell
        ''' the serializer which derived types an xsi:type may name, so reading a derived attribute
        ''' works even where the declared type is this base class.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Has no Specified companion, so the serializer always writes it and keeps the enum
        ''' default when the element is missing.
        ''' </summary>
        Private typeField As AttributeType
        
        Private displayNameField As String
        
        Private descriptionField As String
        
        Private isCustomFieldField As Boolean
        
        Private requiredLevelField As AttributeRequiredLevel
        
        ''' <summary>
        ''' Declared as Object, so the serializer writes the runtime value's xsi:type, and the type
        ''' of the value read back depends on the XML. Callers must test the type before using it.
        ''' </summary>
        Private defaultValueField As Object
        
        ''' <summary>
        ''' ValidForCreate, ValidForRead and ValidForUpdate have no Specified companions. Each is
        ''' always serialized and reads as False when its element is absent.
        ''' </summary>
        Private validForCreateField As Boolean
        
        Private validForReadField As Boolean
        
        Private validForUpdateField As Boolean
        
        ''' <summary>
        ''' A value type with no presence flag, so it is always serialized.
        ''' </summary>
        Private displayMaskField As DisplayMasks
        
        ''' <summary>
        ''' Stored as text. Nothing here links it to another AttributeMetadata object; a caller has
        ''' to resolve it by matching names.
        ''' </summary>
        Private attributeOfField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Type() As AttributeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCustomField() As Boolean
            Get
                Return Me.isCustomFieldField
            End Get
            Set
                Me.isCustomFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RequiredLevel() As AttributeRequiredLevel
            Get
                Return Me.requiredLevelField
            End Get
            Set
                Me.requiredLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DefaultValue() As Object
            Get
                Return Me.defaultValueField
            End Get
            Set
                Me.defaultValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidForCreate() As Boolean
            Get
                Return Me.validForCreateField
            End Get
            Set
                Me.validForCreateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidForRead() As Boolean
            Get
                Return Me.validForReadField
            End Get
            Set
                Me.validForReadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ValidForUpdate() As Boolean
            Get
                Return Me.validForUpdateField
            End Get
            Set
                Me.validForUpdateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DisplayMask() As DisplayMasks
            Get
                Return Me.displayMaskField
            End Get
            Set
                Me.displayMaskField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AttributeOf() As String
            Get
                Return Me.attributeOfField
            End Get
            Set
                Me.attributeOfField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class SecurityPrivilege
        
        ''' <summary>
        ''' Value-typed identifier. When the element is missing it keeps the Guid default rather
        ''' than becoming Nothing.
        ''' </summary>
        Private privilegeIdField As System.Guid
        
        ''' <summary>
        ''' Always serialized, because there is no Specified companion.
        ''' </summary>
        Private privilegeTypeField As PrivilegeType
        
        Private nameField As String
        
        '''<remarks/>
        Public Property PrivilegeId() As System.Guid
            Get
                Return Me.privilegeIdField
            End Get
            Set
                Me.privilegeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrivilegeType() As PrivilegeType
            Get
                Return Me.privilegeTypeField
            End Get
            Set
                Me.privilegeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class RelationshipMetadata
        
        ''' <summary>
        ''' One relationship between two entities, given only by names: a referencing entity and
        ''' attribute paired with a referenced entity and attribute. Matching the names against
        ''' EntityMetadata.Name and AttributeMetadata.Name is left to the caller.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Paired with referencingAttributeField; together they name the entity and attribute on
        ''' the referencing side.
        ''' </summary>
        Private referencingEntityField As String
        
        ''' <summary>
        ''' Paired with referencedAttributeField; together they name the entity and attribute on the
        ''' referenced side.
        ''' </summary>
        Private referencedEntityField As String
        
        Private referencingAttributeField As String
        
        Private referencedAttributeField As String
        
        ''' <summary>
        ''' A plain Boolean with no Specified flag, so it reads as False when absent.
        ''' </summary>
        Private isCustomRelationshipField As Boolean
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferencingEntity() As String
            Get
                Return Me.referencingEntityField
            End Get
            Set
                Me.referencingEntityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferencedEntity() As String
            Get
                Return Me.referencedEntityField
            End Get
            Set
                Me.referencedEntityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferencingAttribute() As String
            Get
                Return Me.referencingAttributeField
            End Get
            Set
                Me.referencingAttributeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferencedAttribute() As String
            Get
                Return Me.referencedAttributeField
            End Get
            Set
                Me.referencedAttributeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsCustomRelationship() As Boolean
            Get
                Return Me.isCustomRelationshipField
            End Get
            Set
                Me.isCustomRelationshipField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StatusOption)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StateOption)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class [Option]
        
        ''' <summary>
        ''' Base class for a single option value. Option is a VB keyword, so the name needs
        ''' brackets. The XmlInclude attributes on the class let an [Option] array hold StatusOption
        ''' and StateOption items, chosen by xsi:type.
        ''' </summary>
        Private optionValueField As Integer
        
        ''' <summary>
        ''' The option's text, which is serialized beside its integer value.
        ''' </summary>
        Private descriptionField As String
        
        '''<remarks/>
        Public Property OptionValue() As Integer
            Get
                Return Me.optionValueField
            End Get
            Set
                Me.optionValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class StatusOption
        Inherits [Option]
        
        ''' <summary>
        ''' Adds an integer State to the inherited value and description. Nothing in this class
        ''' checks the value.
        ''' </summary>
        Private stateField As Integer
        
        '''<remarks/>
        Public Property State() As Integer
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class StateOption
        Inherits [Option]
        
        ''' <summary>
        ''' Adds an integer DefaultStatus to the inherited value and description. Nothing in this
        ''' class checks the value.
        ''' </summary>
        Private defaultStatusField As Integer
        
        '''<remarks/>
        Public Property DefaultStatus() As Integer
            Get
                Return Me.defaultStatusField
            End Get
            Set
                Me.defaultStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class PicklistAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' An integer that is stored and serialized as sent. Nothing in this class computes or
        ''' checks it.
        ''' </summary>
        Private nextValueField As Integer
        
        ''' <summary>
        ''' The array is typed as the base [Option]. Because of XmlInclude on that class, items may
        ''' come back as StatusOption or StateOption, so readers should test the runtime type.
        ''' </summary>
        Private optionsField() As [Option]
        
        '''<remarks/>
        Public Property NextValue() As Integer
            Get
                Return Me.nextValueField
            End Get
            Set
                Me.nextValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Options() As [Option]()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class StatusAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' Stored and serialized the same way as NextValue in PicklistAttributeMetadata, with no
        ''' checks applied.
        ''' </summary>
        Private nextValueField As Integer
        
        ''' <summary>
        ''' Typed as StatusOption, so every item carries a State value alongside the inherited
        ''' option value.
        ''' </summary>
        Private optionsField() As StatusOption
        
        '''<remarks/>
        Public Property NextValue() As Integer
            Get
                Return Me.nextValueField
            End Get
            Set
                Me.nextValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Options() As StatusOption()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class StringAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' An integer limit, stored as sent. Nothing in this class checks the lengths of strings
        ''' against it.
        ''' </summary>
        Private maxLengthField As Integer
        
        '''<remarks/>
        Public Property MaxLength() As Integer
            Get
                Return Me.maxLengthField
            End Get
            Set
                Me.maxLengthField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Metadata")>  _
    Public Class StateAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' Typed as StateOption, so each item also carries DefaultStatus. There is no NextValue
        ''' here, unlike the picklist and status classes.
        ''' </summary>
        Private optionsField() As StateOption
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property Options() As StateOption()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class IntegerAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' The XmlType namespace of this class is the web-service namespace, not the metadata
        ''' namespace the sibling classes use. An xsi:type naming this class must be qualified with
        ''' that namespace, so changing the attribute would stop such elements from being
        ''' recognised.
        ''' </summary>
        Private minValueField As Integer
        
        ''' <summary>
        ''' No check here keeps MinValue at or below MaxValue. Both values are copied exactly as
        ''' received.
        ''' </summary>
        Private maxValueField As Integer
        
        '''<remarks/>
        Public Property MinValue() As Integer
            Get
                Return Me.minValueField
            End Get
            Set
                Me.minValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaxValue() As Integer
            Get
                Return Me.maxValueField
            End Get
            Set
                Me.maxValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class FloatAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' Single-precision bounds. They use the web-service namespace like
        ''' IntegerAttributeMetadata, and values outside the range of Single fail when the XML is
        ''' read.
        ''' </summary>
        Private minValueField As Single
        
        Private maxValueField As Single
        
        ''' <summary>
        ''' Stored as sent. Nothing here applies it to MinValue or MaxValue.
        ''' </summary>
        Private precisionField As Integer
        
        '''<remarks/>
        Public Property MinValue() As Single
            Get
                Return Me.minValueField
            End Get
            Set
                Me.minValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaxValue() As Single
            Get
                Return Me.maxValueField
            End Get
            Set
                Me.maxValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Precision() As Integer
            Get
                Return Me.precisionField
            End Get
            Set
                Me.precisionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class DecimalAttributeMetadata
        Inherits AttributeMetadata
        
        ''' <summary>
        ''' Decimal bounds, which keep the decimal text without binary rounding. The class shares
        ''' the web-service XmlType namespace with the Integer and Float variants.
        ''' </summary>
        Private minValueField As Decimal
        
        Private maxValueField As Decimal
        
        ''' <summary>
        ''' Stored as sent. Nothing in this class rounds the bounds to this precision.
        ''' </summary>
        Private precisionField As Integer
        
        '''<remarks/>
        Public Property MinValue() As Decimal
            Get
                Return Me.minValueField
            End Get
            Set
                Me.minValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MaxValue() As Decimal
            Get
                Return Me.maxValueField
            End Get
            Set
                Me.maxValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Precision() As Integer
            Get
                Return Me.precisionField
            End Get
            Set
                Me.precisionField = value
            End Set
        End Property
    End Class
End Namespace

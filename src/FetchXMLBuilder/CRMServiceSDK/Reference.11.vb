' Defines data classes shaped for XML serialization of SOAP replies. Every class whose name ends
' in Response inherits Response and adds at most one or two payload properties.
' BusinessEntityCollection, RolePrivilege, PrincipalAccess and SecurityPrincipal are nested
' payload shapes that several of those replies share. When a reply is read, XmlSerializer, guided
' by each class's XmlType namespace and each property's attribute markers, fills the private
' backing fields through the setters; when one is written, it reads them back through the getters.
' No member validates, copies or computes anything, so no call order is required, and several
' reply classes carry no fields of their own and differ from Response only by their type. Option
' Strict Off allows late binding and implicit narrowing conversions anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class BusinessEntityCollection
        Inherits Object
        
        ''' <summary>
        ''' Backing array for BusinessEntities, Nothing until a setter call assigns it. Arrays are
        ''' reference types, so whoever holds the array returned by the getter shares its elements
        ''' with this object.
        ''' </summary>
        Private businessEntitiesField() As BusinessEntity
        
        ''' <summary>
        ''' A String field starts as Nothing, so EntityName reads as Nothing, not as an empty
        ''' string, when the reply has no such attribute.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' A Boolean field starts as False, so a reply that omits the MoreRecords attribute reads
        ''' the same as one that states False explicitly.
        ''' </summary>
        Private moreRecordsField As Boolean
        
        ''' <summary>
        ''' Kept as an opaque string. Nothing in this class parses it, checks it, or ties it to
        ''' MoreRecords, so any link between the two must be kept by the calling code.
        ''' </summary>
        Private pagingCookieField As String
        
        ''' <summary>
        ''' Like the other string attributes, this field is Nothing until set. The class does not
        ''' check or compare its contents in any way.
        ''' </summary>
        Private versionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property BusinessEntities() As BusinessEntity()
            Get
                ' Returns the stored array itself, not a copy. Changing an element through the
                ' result also changes what this collection later serializes.
                Return Me.businessEntitiesField
            End Get
            Set
                ' Takes the caller's array reference as it is. Both Nothing and a zero-length
                ' array are accepted. Because of IsNullable:=false on the item attribute, any
                ' Nothing element inside the array is skipped on output instead of being written
                ' as a nil item.
                Me.businessEntitiesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property EntityName() As String
            Get
                ' XmlAttribute with no explicit name makes the serializer use the property name as
                ' the attribute name. Renaming this property therefore changes the XML it reads
                ' and writes.
                Return Me.entityNameField
            End Get
            Set
                ' No trimming or empty-string check happens here, so whatever string arrives,
                ' including Nothing, is stored unchanged.
                Me.entityNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property MoreRecords() As Boolean
            Get
                ' Returns the stored flag. An unset collection yields False, which readers cannot
                ' tell apart from an explicit False in the reply.
                Return Me.moreRecordsField
            End Get
            Set
                ' Stored unconditionally. The class does not stop MoreRecords from being True
                ' while PagingCookie is Nothing.
                Me.moreRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PagingCookie() As String
            Get
                ' Returns the cookie exactly as received, Nothing when absent. Callers that pass
                ' it on get the same string reference.
                Return Me.pagingCookieField
            End Get
            Set
                ' Overwrites any earlier cookie. A single collection object therefore holds only
                ' the latest value.
                Me.pagingCookieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Version() As String
            Get
                ' Returns the stored version string. No comparison or parsing is done, so two
                ' versions are only related by code outside this class.
                Return Me.versionField
            End Get
            Set
                ' Stores the value as is, Nothing included.
                Me.versionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class SearchByBodyKbArticleResponse
        Inherits Response
        
        ''' <summary>
        ''' Without an XmlAttribute marker, this property is written as a child element named after
        ''' the property, under this class's XmlType namespace.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                ' Returns Nothing when the reply carried no collection element, so callers must
                ' test for Nothing before reading BusinessEntities or MoreRecords.
                Return Me.businessEntityCollectionField
            End Get
            Set
                ' Replaces the reference only. The collection object is shared, not cloned, with
                ' whoever supplied it.
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RouteResponse
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RevokeAccessResponse
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class ReviseQuoteResponse
        Inherits Response
        
        ''' <summary>
        ''' Holds one entity reference, serialized as an element named BusinessEntity. It stays
        ''' Nothing when the reply has no such element.
        ''' </summary>
        Private businessEntityField As BusinessEntity
        
        '''<remarks/>
        Public Property BusinessEntity() As BusinessEntity
            Get
                ' Returns the stored reference directly. Changes made to the returned entity are
                ' visible through this response.
                Return Me.businessEntityField
            End Get
            Set
                ' Assigning Nothing is allowed and simply clears the payload.
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveUserSettingsSystemUserResponse
        Inherits Response
        
        ''' <summary>
        ''' Same single-entity shape as ReviseQuoteResponse, but a distinct class, so code that
        ''' branches on the reply type can tell the two apart.
        ''' </summary>
        Private businessEntityField As BusinessEntity
        
        '''<remarks/>
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveUserPrivilegesResponse
        Inherits Response
        
        ''' <summary>
        ''' Array of privilege entries. Unlike BusinessEntities, it has no XmlArrayItem attribute,
        ''' so the serializer's default item naming and nullability rules apply.
        ''' </summary>
        Private rolePrivilegesField() As RolePrivilege
        
        '''<remarks/>
        Public Property RolePrivileges() As RolePrivilege()
            Get
                ' Hands back the live array, so a caller that sorts or edits it changes this
                ' response's contents.
                Return Me.rolePrivilegesField
            End Get
            Set
                ' Accepts Nothing or an empty array. Neither case is checked here.
                Me.rolePrivilegesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Partial Public Class RolePrivilege
        Inherits Object
        
        ''' <summary>
        ''' RolePrivilege is typed in the core-types namespace rather than the web-services one, so
        ''' its XML lives under a different namespace than the replies that contain it.
        ''' </summary>
        Private depthField As PrivilegeDepth
        
        ''' <summary>
        ''' System.Guid is a value type, so this field can never be Nothing. Code that wants to know
        ''' whether an id was supplied cannot rely on a null test.
        ''' </summary>
        Private privilegeIdField As System.Guid
        
        '''<remarks/>
        Public Property Depth() As PrivilegeDepth
            Get
                ' Returns the stored depth value unchanged.
                Return Me.depthField
            End Get
            Set
                ' Stores any value of PrivilegeDepth. No range or combination check is made here.
                Me.depthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrivilegeId() As System.Guid
            Get
                ' Returns a copy of the Guid value, because Guid is a structure. Modifying the
                ' result does not affect this entry.
                Return Me.privilegeIdField
            End Get
            Set
                ' Overwrites the id unconditionally.
                Me.privilegeIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveTeamsSystemUserResponse
        Inherits Response
        
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveSubsidiaryUsersBusinessUnitResponse
        Inherits Response
        
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveSubGroupsResourceGroupResponse
        Inherits Response
        
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveSharedPrincipalsAndAccessResponse
        Inherits Response
        
        ''' <summary>
        ''' Each element pairs a principal with an access mask. The array may be Nothing or empty,
        ''' and the class treats both the same way by not inspecting them.
        ''' </summary>
        Private principalAccessesField() As PrincipalAccess
        
        '''<remarks/>
        Public Property PrincipalAccesses() As PrincipalAccess()
            Get
                ' Returns the stored array reference, not a copy.
                Return Me.principalAccessesField
            End Get
            Set
                ' Stores the caller's array as is.
                Me.principalAccessesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Partial Public Class PrincipalAccess
        Inherits Object
        
        ''' <summary>
        ''' A reference to a SecurityPrincipal object. It is Nothing until set, unlike the
        ''' AccessMask field beside it, which always holds a value of its declared type.
        ''' </summary>
        Private principalField As SecurityPrincipal
        
        ''' <summary>
        ''' Typed as AccessRights. Whatever value the serializer produces for the element is stored
        ''' without any check.
        ''' </summary>
        Private accessMaskField As AccessRights
        
        '''<remarks/>
        Public Property Principal() As SecurityPrincipal
            Get
                ' Returns the shared principal object, so changes to it also show up in every
                ' PrincipalAccess that holds the same reference.
                Return Me.principalField
            End Get
            Set
                Me.principalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccessMask() As AccessRights
            Get
                ' Returns the stored mask value as is.
                Return Me.accessMaskField
            End Get
            Set
                Me.accessMaskField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes")>  _
    Partial Public Class SecurityPrincipal
        Inherits Object
        
        ''' <summary>
        ''' Like the other Guid ids in this file, this is a value type and cannot be Nothing.
        ''' </summary>
        Private principalIdField As System.Guid
        
        ''' <summary>
        ''' The backing field for Type, serialized in the core-types namespace together with
        ''' PrincipalId.
        ''' </summary>
        Private typeField As SecurityPrincipalType
        
        '''<remarks/>
        Public Property PrincipalId() As System.Guid
            Get
                Return Me.principalIdField
            End Get
            Set
                Me.principalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Type() As SecurityPrincipalType
            Get
                ' Because this class has a property named Type, an unqualified Type inside the
                ' class refers to this member. Code added here must therefore write System.Type in
                ' full.
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveRolePrivilegesRoleResponse
        Inherits Response
        
        ''' <summary>
        ''' Same array shape as RetrieveUserPrivilegesResponse.RolePrivileges, but under a different
        ''' reply class, so the two are not interchangeable when serializing.
        ''' </summary>
        Private rolePrivilegesField() As RolePrivilege
        
        '''<remarks/>
        Public Property RolePrivileges() As RolePrivilege()
            Get
                Return Me.rolePrivilegesField
            End Get
            Set
                Me.rolePrivilegesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveResponse
        Inherits Response
        
        ''' <summary>
        ''' Single-entity payload. The element name comes from the property name, because no XML
        ''' attribute overrides it.
        ''' </summary>
        Private businessEntityField As BusinessEntity
        
        '''<remarks/>
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrievePrivilegeSetResponse
        Inherits Response
        
        ''' <summary>
        ''' Wrapped in a BusinessEntityCollection, so the entity list, paging flag and cookie arrive
        ''' together, or all are absent when this is Nothing.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrievePrincipalAccessResponse
        Inherits Response
        
        ''' <summary>
        ''' A value of type AccessRights rather than an array. The reply carries one combined value,
        ''' not one entry per principal as in PrincipalAccess.
        ''' </summary>
        Private accessRightsField As AccessRights
        
        '''<remarks/>
        Public Property AccessRights() As AccessRights
            Get
                ' The property has the same name as its type, which VB allows. Its XML element is
                ' named AccessRights after the property.
                Return Me.accessRightsField
            End Get
            Set
                Me.accessRightsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveParentGroupsResourceGroupResponse
        Inherits Response
        
        ''' <summary>
        ''' Same collection payload as the sub-group reply. Only the class type tells a reader which
        ''' kind of reply arrived.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveMultipleResponse
        Inherits Response
        
        ''' <summary>
        ''' Nothing until set. Readers should check for Nothing before touching BusinessEntities,
        ''' which may itself be Nothing or empty.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveMembersTeamResponse
        Inherits Response
        
        ''' <summary>
        ''' Collection payload identical in shape to the other collection-bearing replies in this
        ''' file.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveLicenseCountResponse
        Inherits Response
        
        ''' <summary>
        ''' An Integer field starts at 0, so an absent element and an explicit zero look the same to
        ''' callers.
        ''' </summary>
        Private availableCountField As Integer
        
        ''' <summary>
        ''' Kept independently of AvailableCount. The class neither computes nor checks any relation
        ''' between the two counts, so, for example, 5 here and 7 in AvailableCount are stored as
        ''' given.
        ''' </summary>
        Private grantedLicenseCountField As Integer
        
        '''<remarks/>
        Public Property AvailableCount() As Integer
            Get
                Return Me.availableCountField
            End Get
            Set
                Me.availableCountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GrantedLicenseCount() As Integer
            Get
                Return Me.grantedLicenseCountField
            End Get
            Set
                Me.grantedLicenseCountField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveDeploymentLicenseTypeResponse
        Inherits Response
        
        ''' <summary>
        ''' Also starts as Nothing when the reply omits it.
        ''' </summary>
        Private licenseTypeField As String
        
        '''<remarks/>
        Public Property licenseType() As String
            Get
                ' The lower-case property name becomes the XML element name, so changing its case
                ' would stop the serializer from matching the element.
                Return Me.licenseTypeField
            End Get
            Set
                ' Stores the string with no check against any known set of values.
                Me.licenseTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveDeploymentLicensesResponse
        Inherits Response
        
        ''' <summary>
        ''' The property here is named Entities, so its element is Entities, not
        ''' BusinessEntityCollection, even though the type is the same.
        ''' </summary>
        Private entitiesField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property Entities() As BusinessEntityCollection
            Get
                Return Me.entitiesField
            End Get
            Set
                Me.entitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveByObjectWFProcessResponse
        Inherits Response
        
        ''' <summary>
        ''' Uses the same Entities element naming as RetrieveDeploymentLicensesResponse rather than
        ''' the BusinessEntityCollection name used by most replies.
        ''' </summary>
        Private entitiesField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property Entities() As BusinessEntityCollection
            Get
                Return Me.entitiesField
            End Get
            Set
                Me.entitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RetrieveAllChildUsersSystemUserResponse
        Inherits Response
        
        ''' <summary>
        ''' Nothing unless the reply includes the element. No empty collection is created by
        ''' default.
        ''' </summary>
        Private businessEntityCollectionField As BusinessEntityCollection
        
        '''<remarks/>
        Public Property BusinessEntityCollection() As BusinessEntityCollection
            Get
                Return Me.businessEntityCollectionField
            End Get
            Set
                Me.businessEntityCollectionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RescheduleResponse
        Inherits Response
        
        ''' <summary>
        ''' Holds one ValidationResult object, Nothing until set.
        ''' </summary>
        Private validationResultField As ValidationResult
        
        '''<remarks/>
        Public Property ValidationResult() As ValidationResult
            Get
                Return Me.validationResultField
            End Get
            Set
                Me.validationResultField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RenewContractResponse
        Inherits Response
        
        ''' <summary>
        ''' Single-entity payload, handled the same way as the other BusinessEntity properties in
        ''' this file.
        ''' </summary>
        Private businessEntityField As BusinessEntity
        
        '''<remarks/>
        Public Property BusinessEntity() As BusinessEntity
            Get
                Return Me.businessEntityField
            End Get
            Set
                ' Stores the reference unchanged. Assigning Nothing clears the payload, and the
                ' response then serializes with no BusinessEntity element.
                Me.businessEntityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RemoveUserRolesRoleResponse
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RemoveSubstituteProductResponse
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RemovePrivilegeRoleResponse
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RemoveMembersTeamResponse
        Inherits Response
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Partial Public Class RemoveMemberListResponse
        Inherits Response
    End Class
    
End Namespace

' Defines request messages for calls to a CRM SOAP web service, each a class derived from Request
' that only stores its inputs in private fields behind plain get/set properties. A caller creates
' one, assigns the properties in any order, and hands it to code that serializes it with the
' XmlSerializer. Public properties become child elements in their declaration order, while every
' ReturnDynamicEntities flag is written as an XML attribute. No class validates, copies or
' cross-checks what it is given, so rules about required or consistent inputs rest with the caller
' and the service.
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
    ''' The same five attributes sit on every class in this namespace. XmlTypeAttribute puts the
    ''' serialized type in the service's schema namespace, and because no type name is given, the
    ''' class name is used as the XML type name, so renaming a class changes the XML it produces.
    ''' SerializableAttribute lets runtime serializers copy the private fields. DebuggerStepThrough
    ''' makes the debugger skip these accessor bodies, and DesignerCategory("code") keeps the
    ''' designer from opening the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrievePrivilegeSetRequest
        Inherits Request
        
        ''' <summary>
        ''' This is the only field of its own in this class. As a Boolean it starts as False, so a
        ''' request built without touching it still sends the flag, as false.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' The property carries XmlAttributeAttribute, so the value is written as an
                ' attribute on the request's own element rather than as a child element. A Boolean
                ' attribute with no default or specified marker is always emitted, so it cannot be
                ' left out.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrievePrincipalAccessRequest
        Inherits Request
        
        ''' <summary>
        ''' This field is reference-typed and is Nothing until assigned. If it is left Nothing, the
        ''' serializer writes no Target element at all, and whether the call can still succeed is up
        ''' to the service.
        ''' </summary>
        Private targetField As TargetOwned
        
        ''' <summary>
        ''' It is declared after targetField, and elements follow declaration order, so Target is
        ''' written before Principal. Swapping the two properties would swap the elements in the
        ''' XML.
        ''' </summary>
        Private principalField As SecurityPrincipal
        
        '''<remarks/>
        Public Property Target() As TargetOwned
            Get
                ' The getter returns the stored object itself, not a copy, so changes made through
                ' the returned reference alter what this request serializes later.
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Principal() As SecurityPrincipal
            Get
                Return Me.principalField
            End Get
            Set
                ' The setter accepts Nothing without complaint, and the Principal element then
                ' drops out of the output.
                Me.principalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveParentGroupsResourceGroupRequest
        Inherits Request
        
        ''' <summary>
        ''' A Guid is a value type, so this field is never Nothing. An id that was never set is
        ''' still serialized as an element holding the type's default value, and nothing here flags
        ''' that it was forgotten.
        ''' </summary>
        Private resourceGroupIdField As System.Guid
        
        ''' <summary>
        ''' The field is typed as the base query class, so any derived query type the serializer
        ''' knows about can be assigned, and its concrete type is recorded in the XML through an
        ''' xsi:type attribute. Assigning a derived type the serializer was not told about makes
        ''' serialization throw.
        ''' </summary>
        Private queryField As QueryBase
        
        ''' <summary>
        ''' This flag has the same attribute-style serialization and False default as in the class
        ''' above.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property ResourceGroupId() As System.Guid
            Get
                Return Me.resourceGroupIdField
            End Get
            Set
                Me.resourceGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                ' The setter stores the reference as given, so two requests can share one query
                ' object, and editing it affects both.
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' Written as an attribute after the child elements are laid out. Its position
                ' among the properties does not change where it appears.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveMultipleRequest
        Inherits Request
        
        ''' <summary>
        ''' The class has only two inputs: the Query element and the ReturnDynamicEntities
        ''' attribute. No id accompanies the query.
        ''' </summary>
        Private queryField As QueryBase
        
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                ' Assigning Nothing is allowed and simply removes the Query element from the
                ' serialized request.
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveMembersTeamRequest
        Inherits Request
        
        ''' <summary>
        ''' This Guid is serialized first, ahead of the member column set, because it is declared
        ''' first.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The field is typed as a base column-set class. Like the QueryBase fields, it accepts any
        ''' derived type the serializer knows about, which is then marked with xsi:type.
        ''' </summary>
        Private memberColumnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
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
        Public Property MemberColumnSet() As ColumnSetBase
            Get
                ' The getter returns the stored column-set object directly, so callers that modify
                ' it after assignment change this request.
                Return Me.memberColumnSetField
            End Get
            Set
                Me.memberColumnSetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' The flag keeps the same False default and attribute form as every other
                ' ReturnDynamicEntities here.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveLicenseCountRequest
        Inherits Request
        
        ''' <summary>
        ''' This is the class's single member, with no ReturnDynamicEntities flag, so its own
        ''' contribution to the XML is one OrganizationId element.
        ''' </summary>
        Private organizationIdField As System.Guid
        
        '''<remarks/>
        Public Property OrganizationId() As System.Guid
            Get
                Return Me.organizationIdField
            End Get
            Set
                Me.organizationIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveDeploymentLicenseTypeRequest
        Inherits Request
        
        ''' <summary>
        ''' The members have the same shape as RetrieveLicenseCountRequest: one Guid and nothing
        ''' else. The two classes differ only by type name, and that name is what tells them apart
        ''' in the XML.
        ''' </summary>
        Private organizationIdField As System.Guid
        
        '''<remarks/>
        Public Property OrganizationId() As System.Guid
            Get
                Return Me.organizationIdField
            End Get
            Set
                Me.organizationIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveDeploymentLicensesRequest
        Inherits Request
        
        ''' <summary>
        ''' The Guid element is written first, and the ReturnDynamicEntities flag becomes an
        ''' attribute of the same request element.
        ''' </summary>
        Private organizationIdField As System.Guid
        
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property OrganizationId() As System.Guid
            Get
                Return Me.organizationIdField
            End Get
            Set
                Me.organizationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByResourcesServiceRequest
        Inherits Request
        
        ''' <summary>
        ''' The serializer writes this Guid array as a ResourceIds wrapper element with one child
        ''' per item. An empty array yields an empty wrapper, while Nothing omits the element
        ''' entirely.
        ''' </summary>
        Private resourceIdsField() As System.Guid
        
        ''' <summary>
        ''' The query travels alongside the id array, after it in element order.
        ''' </summary>
        Private queryField As QueryBase
        
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property ResourceIds() As System.Guid()
            Get
                ' The getter hands back the stored array, not a copy, so editing its items after
                ' assignment changes this request.
                Return Me.resourceIdsField
            End Get
            Set
                ' The setter keeps the caller's array reference as is. Repeated ids are neither
                ' removed nor detected.
                Me.resourceIdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' Same attribute-style flag, False unless set.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByResourceResourceGroupRequest
        Inherits Request
        
        ''' <summary>
        ''' A single resource id, unlike the array in the class above. It is a value type, so it is
        ''' always serialized.
        ''' </summary>
        Private resourceIdField As System.Guid
        
        ''' <summary>
        ''' The query element follows ResourceId because of declaration order.
        ''' </summary>
        Private queryField As QueryBase
        
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property ResourceId() As System.Guid
            Get
                Return Me.resourceIdField
            End Get
            Set
                Me.resourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByObjectWFProcessRequest
        Inherits Request
        
        ''' <summary>
        ''' A plain Integer with no range check. An unset value serializes as 0, and nothing in this
        ''' class defines what any given number means.
        ''' </summary>
        Private processTypeField As Integer
        
        ''' <summary>
        ''' The Moniker reference is written after ProcessType. Left as Nothing, it is omitted from
        ''' the XML rather than sent empty.
        ''' </summary>
        Private entityMonikerField As Moniker
        
        ''' <summary>
        ''' Declared third, so the query element comes after both ProcessType and EntityMoniker.
        ''' </summary>
        Private queryField As QueryBase
        
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property ProcessType() As Integer
            Get
                Return Me.processTypeField
            End Get
            Set
                ' The setter stores any Integer, including negative ones, unchanged.
                Me.processTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntityMoniker() As Moniker
            Get
                Return Me.entityMonikerField
            End Get
            Set
                ' No check ties the moniker to ProcessType; the two are set and serialized
                ' independently.
                Me.entityMonikerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' As elsewhere, the flag is emitted as an attribute and defaults to False.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveByGroupResourceRequest
        Inherits Request
        
        ''' <summary>
        ''' The layout matches RetrieveParentGroupsResourceGroupRequest (id, query, flag). Only the
        ''' class name, and thus the XML type name, separates the two.
        ''' </summary>
        Private resourceGroupIdField As System.Guid
        
        ''' <summary>
        ''' The query is typed as QueryBase, with the same xsi:type handling for derived queries.
        ''' </summary>
        Private queryField As QueryBase
        
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property ResourceGroupId() As System.Guid
            Get
                Return Me.resourceGroupIdField
            End Get
            Set
                Me.resourceGroupIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveBusinessHierarchyBusinessUnitRequest
        Inherits Request
        
        ''' <summary>
        ''' The Guid is written before the column set.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The column set is a reference of a base class type. When it is Nothing, no ColumnSet
        ''' element is produced.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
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
        Public Property ColumnSet() As ColumnSetBase
            Get
                ' The getter returns the shared column-set object, not a copy.
                Return Me.columnSetField
            End Get
            Set
                Me.columnSetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' The flag is serialized as an attribute, False unless assigned.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RetrieveAllChildUsersSystemUserRequest
        Inherits Request
        
        ''' <summary>
        ''' The members are identical to RetrieveBusinessHierarchyBusinessUnitRequest, so only the
        ''' type name written to the XML distinguishes these requests.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The field holds the column set by reference; later changes to that object show up in
        ''' this request.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        
        Private returnDynamicEntitiesField As Boolean
        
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
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set
                Me.columnSetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' Same attribute form and default for the flag.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RescheduleRequest
        Inherits Request
        
        ''' <summary>
        ''' The class's only input is this target reference. If it is left Nothing, its own members
        ''' add nothing to the XML.
        ''' </summary>
        Private targetField As TargetSchedule
        
        '''<remarks/>
        Public Property Target() As TargetSchedule
            Get
                ' The getter returns the stored target object itself.
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ReplacePrivilegesRoleRequest
        Inherits Request
        
        ''' <summary>
        ''' The role id is declared first, so it precedes the privileges list in the XML.
        ''' </summary>
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' The RolePrivilege array is serialized as a Privileges wrapper with one child element per
        ''' item. The array is stored by reference and is not checked for duplicates or Nothing
        ''' entries.
        ''' </summary>
        Private privilegesField() As RolePrivilege
        
        '''<remarks/>
        Public Property RoleId() As System.Guid
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Privileges() As RolePrivilege()
            Get
                ' The getter returns the live array, so assigning into its slots changes what is
                ' sent.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RenewContractRequest
        Inherits Request
        
        ''' <summary>
        ''' This is the first of three child elements here, followed by Status and
        ''' IncludeCanceledLines in that order.
        ''' </summary>
        Private contractIdField As System.Guid
        
        ''' <summary>
        ''' The Integer is sent as is, with 0 when unset. No mapping to named values exists in this
        ''' class.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' A Boolean with no XmlAttributeAttribute, so unlike the flag below, it is serialized as a
        ''' child element whose text is true or false.
        ''' </summary>
        Private includeCanceledLinesField As Boolean
        
        ''' <summary>
        ''' This is the class's only attribute-form member.
        ''' </summary>
        Private returnDynamicEntitiesField As Boolean
        
        '''<remarks/>
        Public Property ContractId() As System.Guid
            Get
                Return Me.contractIdField
            End Get
            Set
                Me.contractIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IncludeCanceledLines() As Boolean
            Get
                ' The getter returns the element-form Boolean, which is False unless the setter
                ' was called.
                Return Me.includeCanceledLinesField
            End Get
            Set
                Me.includeCanceledLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnDynamicEntities() As Boolean
            Get
                ' The flag is written as an attribute next to the three child elements.
                Return Me.returnDynamicEntitiesField
            End Get
            Set
                Me.returnDynamicEntitiesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveUserRolesRoleRequest
        Inherits Request
        
        ''' <summary>
        ''' The user id is written before the role id array.
        ''' </summary>
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' An array of role ids serialized as a wrapper element with one child per Guid. Nothing
        ''' omits it, and duplicates pass through unchanged.
        ''' </summary>
        Private roleIdsField() As System.Guid
        
        '''<remarks/>
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoleIds() As System.Guid()
            Get
                ' The getter returns the stored array itself, not a copy.
                Return Me.roleIdsField
            End Get
            Set
                Me.roleIdsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveSubstituteProductRequest
        Inherits Request
        
        ''' <summary>
        ''' ProductId precedes SubstituteId in the XML, and swapping the declarations would swap the
        ''' elements.
        ''' </summary>
        Private productIdField As System.Guid
        
        ''' <summary>
        ''' The second id is a value type as well, so both are always present in the output, set or
        ''' not.
        ''' </summary>
        Private substituteIdField As System.Guid
        
        '''<remarks/>
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SubstituteId() As System.Guid
            Get
                Return Me.substituteIdField
            End Get
            Set
                Me.substituteIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveRelatedRequest
        Inherits Request
        
        ''' <summary>
        ''' The TargetRelated reference is the whole payload of this class. Nothing means no Target
        ''' element.
        ''' </summary>
        Private targetField As TargetRelated
        
        '''<remarks/>
        Public Property Target() As TargetRelated
            Get
                Return Me.targetField
            End Get
            Set
                Me.targetField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveProductFromKitRequest
        Inherits Request
        
        ''' <summary>
        ''' KitId is serialized first and ProductId second. The class does not check that the two
        ''' differ.
        ''' </summary>
        Private kitIdField As System.Guid
        
        ''' <summary>
        ''' Always serialized, because Guid cannot be Nothing.
        ''' </summary>
        Private productIdField As System.Guid
        
        '''<remarks/>
        Public Property KitId() As System.Guid
            Get
                Return Me.kitIdField
            End Get
            Set
                Me.kitIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductId() As System.Guid
            Get
                Return Me.productIdField
            End Get
            Set
                Me.productIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemovePrivilegeRoleRequest
        Inherits Request
        
        ''' <summary>
        ''' RoleId comes before PrivilegeId in element order.
        ''' </summary>
        Private roleIdField As System.Guid
        
        ''' <summary>
        ''' The second Guid is stored and returned without any validation.
        ''' </summary>
        Private privilegeIdField As System.Guid
        
        '''<remarks/>
        Public Property RoleId() As System.Guid
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrivilegeId() As System.Guid
            Get
                Return Me.privilegeIdField
            End Get
            Set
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
    Public Class RemoveMembersTeamRequest
        Inherits Request
        
        ''' <summary>
        ''' The team id element is followed by the member id array.
        ''' </summary>
        Private teamIdField As System.Guid
        
        ''' <summary>
        ''' The serializer writes the member ids as a wrapper element with one child per item. An
        ''' empty array sends an empty wrapper, and Nothing sends none.
        ''' </summary>
        Private memberIdsField() As System.Guid
        
        '''<remarks/>
        Public Property TeamId() As System.Guid
            Get
                Return Me.teamIdField
            End Get
            Set
                Me.teamIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MemberIds() As System.Guid()
            Get
                ' The getter hands back the stored array, so later edits to it alter this request.
                Return Me.memberIdsField
            End Get
            Set
                Me.memberIdsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveMemberListRequest
        Inherits Request
        
        ''' <summary>
        ''' The list id is written before the entity id. The two Guids are independent and are never
        ''' compared.
        ''' </summary>
        Private listIdField As System.Guid
        
        ''' <summary>
        ''' Always present in the XML, because it is a value type.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property ListId() As System.Guid
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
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
    Public Class RemoveItemCampaignRequest
        Inherits Request
        
        ''' <summary>
        ''' CampaignId comes first and EntityId second in the serialized request.
        ''' </summary>
        Private campaignIdField As System.Guid
        
        ''' <summary>
        ''' Unset, it is still written with the Guid type's default value.
        ''' </summary>
        Private entityIdField As System.Guid
        
        '''<remarks/>
        Public Property CampaignId() As System.Guid
            Get
                Return Me.campaignIdField
            End Get
            Set
                Me.campaignIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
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
    Public Class RemoveItemCampaignActivityRequest
        Inherits Request
        
        ''' <summary>
        ''' The campaign activity id precedes the item id in element order.
        ''' </summary>
        Private campaignActivityIdField As System.Guid
        
        ''' <summary>
        ''' The item id is stored as given, and no check links it to the activity id.
        ''' </summary>
        Private itemIdField As System.Guid
        
        '''<remarks/>
        Public Property CampaignActivityId() As System.Guid
            Get
                Return Me.campaignActivityIdField
            End Get
            Set
                Me.campaignActivityIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemId() As System.Guid
            Get
                Return Me.itemIdField
            End Get
            Set
                Me.itemIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveDeploymentLicenseRequest
        Inherits Request
        
        ''' <summary>
        ''' The organization id element is written before LicenseKey.
        ''' </summary>
        Private organizationIdField As System.Guid
        
        ''' <summary>
        ''' A String defaults to Nothing, and the LicenseKey element is then left out. No trimming
        ''' or format check is applied when the value is set.
        ''' </summary>
        Private licenseKeyField As String
        
        '''<remarks/>
        Public Property OrganizationId() As System.Guid
            Get
                Return Me.organizationIdField
            End Get
            Set
                Me.organizationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LicenseKey() As String
            Get
                Return Me.licenseKeyField
            End Get
            Set
                ' The setter stores the string reference unchanged.
                Me.licenseKeyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataSalesLiteratureItemRequest
        Inherits Request
        
        ''' <summary>
        ''' This id is the single member of the class.
        ''' </summary>
        Private salesLiteratureItemIdField As System.Guid
        
        '''<remarks/>
        Public Property SalesLiteratureItemId() As System.Guid
            Get
                Return Me.salesLiteratureItemIdField
            End Get
            Set
                Me.salesLiteratureItemIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataAnnotationRequest
        Inherits Request
        
        ''' <summary>
        ''' It has the same single-Guid shape as the class above, and is distinguished only by type
        ''' name and element name.
        ''' </summary>
        Private annotationIdField As System.Guid
        
        '''<remarks/>
        Public Property AnnotationId() As System.Guid
            Get
                Return Me.annotationIdField
            End Get
            Set
                Me.annotationIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class RemoveBinaryDataActivityMimeAttachmentRequest
        Inherits Request
        
        ''' <summary>
        ''' A single Guid, written as an ActivityMimeAttachmentId element.
        ''' </summary>
        Private activityMimeAttachmentIdField As System.Guid
        
        '''<remarks/>
        Public Property ActivityMimeAttachmentId() As System.Guid
            Get
                Return Me.activityMimeAttachmentIdField
            End Get
            Set
                Me.activityMimeAttachmentIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class ReassignObjectsSystemUserRequest
        Inherits Request
        
        ''' <summary>
        ''' The user id element comes before the ReassignPrincipal element.
        ''' </summary>
        Private userIdField As System.Guid
        
        ''' <summary>
        ''' SecurityPrincipal is reference-typed, so leaving it Nothing omits the element.
        ''' </summary>
        Private reassignPrincipalField As SecurityPrincipal
        
        '''<remarks/>
        Public Property UserId() As System.Guid
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReassignPrincipal() As SecurityPrincipal
            Get
                ' The getter returns the stored principal object, not a copy.
                Return Me.reassignPrincipalField
            End Get
            Set
                Me.reassignPrincipalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryScheduleRequest
        Inherits Request
        
        ''' <summary>
        ''' The four members serialize in the order ResourceId, Start, End, TimeCodes.
        ''' </summary>
        Private resourceIdField As System.Guid
        
        ''' <summary>
        ''' CrmDateTime is reference-typed. An unset start is omitted rather than defaulted, and
        ''' nothing checks that it precedes the end value.
        ''' </summary>
        Private startField As CrmDateTime
        
        ''' <summary>
        ''' The end of the range, stored independently of Start, with no ordering check between
        ''' them.
        ''' </summary>
        Private endField As CrmDateTime
        
        ''' <summary>
        ''' An array of TimeCode written as a TimeCodes wrapper with one child per item. Nothing
        ''' drops the element.
        ''' </summary>
        Private timeCodesField() As TimeCode
        
        '''<remarks/>
        Public Property ResourceId() As System.Guid
            Get
                Return Me.resourceIdField
            End Get
            Set
                Me.resourceIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Start() As CrmDateTime
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [End]() As CrmDateTime
            Get
                ' The brackets are needed because End is a Visual Basic keyword. The serialized
                ' element name stays End.
                Return Me.endField
            End Get
            Set
                Me.endField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TimeCodes() As TimeCode()
            Get
                ' The getter returns the stored array reference.
                Return Me.timeCodesField
            End Get
            Set
                Me.timeCodesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryMultipleSchedulesRequest
        Inherits Request
        
        ''' <summary>
        ''' This class has the same member layout as QueryScheduleRequest, except that the single
        ''' resource id becomes an array of ids.
        ''' </summary>
        Private resourceIdsField() As System.Guid
        
        ''' <summary>
        ''' The start value is reference-typed and is omitted when Nothing.
        ''' </summary>
        Private startField As CrmDateTime
        
        Private endField As CrmDateTime
        
        ''' <summary>
        ''' The time codes are stored by reference, and duplicates are kept.
        ''' </summary>
        Private timeCodesField() As TimeCode
        
        '''<remarks/>
        Public Property ResourceIds() As System.Guid()
            Get
                Return Me.resourceIdsField
            End Get
            Set
                Me.resourceIdsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Start() As CrmDateTime
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [End]() As CrmDateTime
            Get
                ' Bracketed for the same keyword reason, and the XML name is unaffected.
                Return Me.endField
            End Get
            Set
                Me.endField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TimeCodes() As TimeCode()
            Get
                Return Me.timeCodesField
            End Get
            Set
                Me.timeCodesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class QueryExpressionToFetchXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' The query is the only input. Any QueryBase-derived type known to the serializer can be
        ''' passed, and it is tagged with xsi:type.
        ''' </summary>
        Private queryField As QueryBase
        
        '''<remarks/>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                ' The setter keeps the reference, so the query object can still be changed before
                ' the request is serialized.
                Me.queryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class PublishXmlRequest
        Inherits Request
        
        ''' <summary>
        ''' The XML is held as a plain string, so any markup inside it is serialized as escaped text
        ''' inside a ParameterXml element, not as nested elements. No well-formedness check happens
        ''' here.
        ''' </summary>
        Private parameterXmlField As String
        
        '''<remarks/>
        Public Property ParameterXml() As String
            Get
                Return Me.parameterXmlField
            End Get
            Set
                ' The setter stores the string unchanged, and Nothing leaves the element out of
                ' the request.
                Me.parameterXmlField = value
            End Set
        End Property
    End Class
    
End Namespace

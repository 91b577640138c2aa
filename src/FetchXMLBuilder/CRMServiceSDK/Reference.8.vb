' Declares data-only classes that XmlSerializer converts to and from XML. There are three groups:
' update targets that wrap one record object, rollup targets that pair a Guid with a query, and a
' query model. That model is built from QueryExpression or QueryByAttribute, column sets, joins,
' nested filters, conditions, sort orders and paging. The abstract bases TargetRollup, QueryBase
' and ColumnSetBase name their subclasses with XmlInclude, so a member typed as a base can carry
' any listed subclass and come back as the same class through xsi:type. Each property only reads
' or writes one private field, so no call order is required and the only shared state is whatever
' object graph a caller links together.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK
    
    ''' <summary>
    ''' The attribute stack here recurs on every class in the file. Serializable lets runtime
    ''' formatters copy the private fields, and DebuggerStepThrough makes the debugger step over the
    ''' trivial accessors. DesignerCategory("code") keeps the class in code view, and XmlType sets
    ''' the XML namespace that qualifies the type name wherever it appears in xsi:type. This class
    ''' adds a single record slot on top of whatever TargetUpdate contributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateAnnotation
        Inherits TargetUpdate
        
        ''' <summary>
        ''' The setter stores the value without any check, so whatever was last assigned, Nothing
        ''' included, is exactly what gets serialized.
        ''' </summary>
        Private annotationField As annotation
        
        ''' <summary>
        ''' As a public read/write property it maps to a child element named after the property,
        ''' Annotation. Renaming the property therefore changes the XML unless an XmlElement name is
        ''' added to pin it.
        ''' </summary>
        Public Property Annotation() As annotation
            Get
                Return Me.annotationField
            End Get
            Set
                Me.annotationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-slot shape as TargetUpdateAnnotation but for an activitymimeattachment value.
    ''' The class itself, rather than any field, is what tells this update variant apart from its
    ''' siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateActivityMimeAttachment
        Inherits TargetUpdate
        
        ''' <summary>
        ''' The lowercase type name is used as it stands. The element is still called
        ''' ActivityMimeAttachment, because element names come from the property, not from the field
        ''' or its type.
        ''' </summary>
        Private activityMimeAttachmentField As activitymimeattachment
        
        Public Property ActivityMimeAttachment() As activitymimeattachment
            Get
                Return Me.activityMimeAttachmentField
            End Get
            Set
                Me.activityMimeAttachmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Third single-slot update wrapper. Like the other two, it performs no checks on what the
    ''' stored value contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetUpdateAccount
        Inherits TargetUpdate
        
        ''' <summary>
        ''' No constructor is declared, so this slot holds the type's default until a caller assigns
        ''' it.
        ''' </summary>
        Private accountField As account
        
        ''' <summary>
        ''' Serialized as an Account child element, and read back into this field on deserialization
        ''' through the setter.
        ''' </summary>
        Public Property Account() As account
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no members; what it contributes to the XML is this XmlInclude list. When a member typed
    ''' TargetRollup holds, for example, a TargetRollupQuoteByAccount, XmlSerializer writes xsi:type
    ''' naming that class and reads it back into the same class. A new rollup subclass must also be
    ''' added to this list. Otherwise, serializing it through a TargetRollup-typed member fails
    ''' because the serializer was never told about the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupActivityPointerByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupActivityPointerByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupActivityPointerByOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupAnnotationByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupAnnotationByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupAnnotationByOpportunity)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupContractByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupContractByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupDynamic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupIncidentByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupIncidentByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupInvoiceByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupInvoiceByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupOpportunityByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupOpportunityByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupQuoteByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupQuoteByContact)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupSalesOrderByAccount)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TargetRollupSalesOrderByContact))>  _
    Public MustInherit Class TargetRollup
    End Class
    
    ''' <summary>
    ''' All nineteen rollup classes in this file pair a Guid with a QueryBase, and only
    ''' TargetRollupDynamic adds anything more. This one keys on ContactId. Neither value is
    ''' checked, so a rollup with no query or an unset id serializes without complaint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupSalesOrderByContact
        Inherits TargetRollup
        
        ''' <summary>
        ''' Guid is a value type, so it can never be Nothing. An instance whose id was never set
        ''' still writes a ContactId element holding the default Guid, rather than leaving the
        ''' element out.
        ''' </summary>
        Private contactIdField As System.Guid
        
        ''' <summary>
        ''' Typed as the abstract QueryBase, so at run time it holds one of the two subclasses
        ''' QueryBase names, QueryExpression or QueryByAttribute. The concrete class is recorded in
        ''' xsi:type, and a Nothing query is omitted from the XML entirely.
        ''' </summary>
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored query object itself. Edits made through the returned
        ''' reference after assignment therefore show up when this rollup is serialized.
        ''' </summary>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Common base for the two query forms, holding what both need: an entity name and a column
    ''' choice. Being abstract, a query must be created as QueryExpression or QueryByAttribute. The
    ''' XmlInclude list is what lets those two round-trip through members typed QueryBase, and a
    ''' third query form would need its own entry here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryExpression)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(QueryByAttribute))>  _
    Public MustInherit Class QueryBase
        
        ''' <summary>
        ''' Plain string with no validation. A Nothing value makes the EntityName element disappear
        ''' from the XML instead of being written empty.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' Abstract-typed, so it holds either a ColumnSet with named columns or an AllColumns
        ''' marker. Which one was chosen survives serialization only through the xsi:type on the
        ''' ColumnSet element.
        ''' </summary>
        Private columnSetField As ColumnSetBase
        
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both the property and its type base family share the name ColumnSet with the concrete
        ''' subclass. The element is named after this property, while the chosen subclass appears
        ''' only in xsi:type.
        ''' </summary>
        Public Property ColumnSet() As ColumnSetBase
            Get
                Return Me.columnSetField
            End Get
            Set
                Me.columnSetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty abstract base whose only content is the XmlInclude pair. That pair lets ColumnSet and
    ''' AllColumns stand in for each other wherever a column choice is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ColumnSet)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AllColumns))>  _
    Public MustInherit Class ColumnSetBase
    End Class
    
    ''' <summary>
    ''' The explicit-list column choice: the query asks for exactly the names stored in Attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class ColumnSet
        Inherits ColumnSetBase
        
        ''' <summary>
        ''' The getter hands out this same array, not a copy. Changing an element of the returned
        ''' array changes this object's list. There is no duplicate check either, so a name listed
        ''' twice is serialized twice.
        ''' </summary>
        Private attributesField() As String
        
        ''' <summary>
        ''' Serialized as an Attributes wrapper with one Attribute child per entry; for example, two
        ''' names produce two Attribute elements. IsNullable:=false means a Nothing entry gets no
        ''' xsi:nil marker. A Nothing array drops the wrapper altogether.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Attribute", IsNullable:=false)>  _
        Public Property Attributes() As String()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no fields at all: choosing this subclass instead of ColumnSet is the whole message. In
    ''' the XML it appears only as the xsi:type on the ColumnSet element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class AllColumns
        Inherits ColumnSetBase
    End Class
    
    ''' <summary>
    ''' The richer query form. On top of the entity and columns from QueryBase, it adds a distinct
    ''' flag, paging, joins, a root filter and sort orders. Joins and filters nest recursively
    ''' through LinkEntity and FilterExpression, so one QueryExpression is the root of a tree that
    ''' the serializer walks in full.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class QueryExpression
        Inherits QueryBase
        
        ''' <summary>
        ''' Boolean is a value type, so an instance that never sets Distinct still serializes it, as
        ''' False.
        ''' </summary>
        Private distinctField As Boolean
        
        ''' <summary>
        ''' Optional paging block. Left as Nothing, it is omitted from the XML rather than sent with
        ''' zero values.
        ''' </summary>
        Private pageInfoField As PagingInfo
        
        ''' <summary>
        ''' Top-level joins. Each LinkEntity may hold further LinkEntities, so this class puts no
        ''' bound on join depth.
        ''' </summary>
        Private linkEntitiesField() As LinkEntity
        
        ''' <summary>
        ''' A single root filter. Several conditions are grouped by placing them in this
        ''' FilterExpression, and deeper grouping goes through its Filters array.
        ''' </summary>
        Private criteriaField As FilterExpression
        
        ''' <summary>
        ''' An array so that several sort keys can be sent. The XML lists them in the same order as
        ''' the array.
        ''' </summary>
        Private ordersField() As OrderExpression
        
        Public Property Distinct() As Boolean
            Get
                Return Me.distinctField
            End Get
            Set
                Me.distinctField = value
            End Set
        End Property
        
        Public Property PageInfo() As PagingInfo
            Get
                Return Me.pageInfoField
            End Get
            Set
                Me.pageInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Items are written as LinkEntity elements inside a LinkEntities wrapper, because with no
        ''' ElementName given the item name defaults to the type name. IsNullable:=false suppresses
        ''' xsi:nil for Nothing entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property LinkEntities() As LinkEntity()
            Get
                Return Me.linkEntitiesField
            End Get
            Set
                Me.linkEntitiesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here omits the Criteria element, leaving the query with no root filter in the
        ''' XML.
        ''' </summary>
        Public Property Criteria() As FilterExpression
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each OrderExpression becomes an Order element inside an Orders wrapper. Sorting by two
        ''' attributes, for example, yields two Order children in the order they sit in the array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Order", IsNullable:=false)>  _
        Public Property Orders() As OrderExpression()
            Get
                Return Me.ordersField
            End Get
            Set
                Me.ordersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three independent paging values with no cross-checks. Nothing stops a zero or negative page
    ''' number or count from being set and serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class PagingInfo
        
        ''' <summary>
        ''' Integer defaults to 0, so an instance created without setting PageNumber serializes a 0
        ''' rather than omitting the element.
        ''' </summary>
        Private pageNumberField As Integer
        
        ''' <summary>
        ''' Also an Integer, so Count is always written, with 0 when never assigned.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' Passed through unchanged. A Nothing cookie omits the PagingCookie element, so paging can
        ''' be sent without one.
        ''' </summary>
        Private pagingCookieField As String
        
        Public Property PageNumber() As Integer
            Get
                Return Me.pageNumberField
            End Get
            Set
                Me.pageNumberField = value
            End Set
        End Property
        
        Public Property Count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        Public Property PagingCookie() As String
            Get
                Return Me.pagingCookieField
            End Get
            Set
                Me.pagingCookieField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one join as two entity and attribute name pairs plus a join operator. It is
    ''' optionally narrowed by its own LinkCriteria and extended by child LinkEntities. None of the
    ''' four names is checked against any other inside this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class LinkEntity
        
        ''' <summary>
        ''' The four name fields are plain strings. Any one left as Nothing is simply missing from
        ''' the XML, while the others are still written.
        ''' </summary>
        Private linkFromAttributeNameField As String
        
        Private linkFromEntityNameField As String
        
        Private linkToEntityNameField As String
        
        Private linkToAttributeNameField As String
        
        Private joinOperatorField As JoinOperator
        
        ''' <summary>
        ''' Filter attached to this join alone, independent of the query's root Criteria. Nothing
        ''' omits the LinkCriteria element.
        ''' </summary>
        Private linkCriteriaField As FilterExpression
        
        ''' <summary>
        ''' Recursive reference back to LinkEntity. The graph must stay a tree, because
        ''' XmlSerializer throws on a circular reference, such as a LinkEntity listed in its own
        ''' LinkEntities, instead of writing it.
        ''' </summary>
        Private linkEntitiesField() As LinkEntity
        
        Public Property LinkFromAttributeName() As String
            Get
                Return Me.linkFromAttributeNameField
            End Get
            Set
                Me.linkFromAttributeNameField = value
            End Set
        End Property
        
        Public Property LinkFromEntityName() As String
            Get
                Return Me.linkFromEntityNameField
            End Get
            Set
                Me.linkFromEntityNameField = value
            End Set
        End Property
        
        Public Property LinkToEntityName() As String
            Get
                Return Me.linkToEntityNameField
            End Get
            Set
                Me.linkToEntityNameField = value
            End Set
        End Property
        
        Public Property LinkToAttributeName() As String
            Get
                Return Me.linkToAttributeNameField
            End Get
            Set
                Me.linkToAttributeNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type. VB resolves the As clause to the type, and
        ''' the XML element is named JoinOperator after the property.
        ''' </summary>
        Public Property JoinOperator() As JoinOperator
            Get
                Return Me.joinOperatorField
            End Get
            Set
                Me.joinOperatorField = value
            End Set
        End Property
        
        Public Property LinkCriteria() As FilterExpression
            Get
                Return Me.linkCriteriaField
            End Get
            Set
                Me.linkCriteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper form as QueryExpression.LinkEntities: one LinkEntity element per child,
        ''' nested inside this join's own element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
        Public Property LinkEntities() As LinkEntity()
            Get
                Return Me.linkEntitiesField
            End Get
            Set
                Me.linkEntitiesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A filter node. FilterOperator applies to this node's Conditions and child Filters, and child
    ''' Filters repeat the same structure to any depth. Grouping two conditions under a different
    ''' operator from the rest therefore means placing them in an inner FilterExpression inside the
    ''' Filters array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class FilterExpression
        
        Private filterOperatorField As LogicalOperator
        
        ''' <summary>
        ''' Leaf tests of this node. A Nothing or empty array just means the node has no direct
        ''' conditions, which the class permits.
        ''' </summary>
        Private conditionsField() As ConditionExpression
        
        ''' <summary>
        ''' Child filter nodes. As with LinkEntity nesting, a cycle here makes XmlSerializer throw
        ''' rather than recurse forever.
        ''' </summary>
        Private filtersField() As FilterExpression
        
        Public Property FilterOperator() As LogicalOperator
            Get
                Return Me.filterOperatorField
            End Get
            Set
                Me.filterOperatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each ConditionExpression is written as a Condition element inside a Conditions wrapper,
        ''' with no xsi:nil for Nothing entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Condition", IsNullable:=false)>  _
        Public Property Conditions() As ConditionExpression()
            Get
                Return Me.conditionsField
            End Get
            Set
                Me.conditionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Child filters are written as Filter elements. The same element name appears at every
        ''' nesting level, so depth is carried by element nesting alone.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Filter", IsNullable:=false)>  _
        Public Property Filters() As FilterExpression()
            Get
                Return Me.filtersField
            End Get
            Set
                Me.filtersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One test: an attribute name, an operator and zero or more operand values. The number of
    ''' Values is not checked against the operator here, so any count is serialized as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class ConditionExpression
        
        Private attributeNameField As String
        
        Private operatorField As ConditionOperator
        
        ''' <summary>
        ''' Declared as Object, so each value's runtime type is decided by the caller. XmlSerializer
        ''' records that type in an xsi:type on each Value element, so an Integer is read back as an
        ''' Integer rather than as text.
        ''' </summary>
        Private valuesField() As Object
        
        Public Property AttributeName() As String
            Get
                Return Me.attributeNameField
            End Get
            Set
                Me.attributeNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because Operator is a VB keyword. The brackets only escape the identifier, so
        ''' the XML element is still named Operator.
        ''' </summary>
        Public Property [Operator]() As ConditionOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry becomes a Value element. An entry whose runtime type the serializer does not
        ''' know, meaning neither a primitive nor a type named by an XmlInclude, cannot be written,
        ''' and serialization throws.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
        Public Property Values() As Object()
            Get
                Return Me.valuesField
            End Get
            Set
                Me.valuesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one sort key. No check ties AttributeName to the columns the query selects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class OrderExpression
        
        Private attributeNameField As String
        
        Private orderTypeField As OrderType
        
        ''' <summary>
        ''' A Nothing name omits the AttributeName element, while OrderType is still written.
        ''' </summary>
        Public Property AttributeName() As String
            Get
                Return Me.attributeNameField
            End Get
            Set
                Me.attributeNameField = value
            End Set
        End Property
        
        Public Property OrderType() As OrderType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The simpler query form. Instead of a filter tree it carries Attributes and Values arrays,
    ''' and it has paging and orders like QueryExpression but no joins or distinct flag. The two
    ''' array lengths are not compared. Three names with two values, for example, serialize
    ''' unchanged as three Attribute and two Value elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query")>  _
    Public Class QueryByAttribute
        Inherits QueryBase
        
        ''' <summary>
        ''' Returned and stored by reference like ColumnSet.Attributes. Editing the returned array
        ''' changes this query.
        ''' </summary>
        Private attributesField() As String
        
        ''' <summary>
        ''' Object entries, with each runtime type chosen by the caller and carried through
        ''' xsi:type.
        ''' </summary>
        Private valuesField() As Object
        
        ''' <summary>
        ''' A separate PagingInfo field from the one in QueryExpression. The two query forms share
        ''' only what QueryBase holds, so code that sets paging has to know which subclass it has.
        ''' </summary>
        Private pageInfoField As PagingInfo
        
        Private ordersField() As OrderExpression
        
        ''' <summary>
        ''' Written as an Attributes wrapper of Attribute elements, the same XML shape as
        ''' ColumnSet.Attributes but under this query's element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Attribute", IsNullable:=false)>  _
        Public Property Attributes() As String()
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as ConditionExpression.Values: each entry is a Value element with xsi:type,
        ''' and runtime types the serializer doesn't know make it throw.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Value")>  _
        Public Property Values() As Object()
            Get
                Return Me.valuesField
            End Get
            Set
                Me.valuesField = value
            End Set
        End Property
        
        Public Property PageInfo() As PagingInfo
            Get
                Return Me.pageInfoField
            End Get
            Set
                Me.pageInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Orders work as in QueryExpression: one Order element per array entry, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Order", IsNullable:=false)>  _
        Public Property Orders() As OrderExpression()
            Get
                Return Me.ordersField
            End Get
            Set
                Me.ordersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account-keyed twin of TargetRollupSalesOrderByContact. The two differ only in the id
    ''' element's name, AccountId instead of ContactId, and in the xsi:type written for them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupSalesOrderByAccount
        Inherits TargetRollup
        
        ''' <summary>
        ''' A value-type id, so it is written even when never set.
        ''' </summary>
        Private accountIdField As System.Guid
        
        ''' <summary>
        ''' Holds whichever QueryBase subclass the caller chose. A Nothing query leaves only the
        ''' AccountId element in this rollup's XML.
        ''' </summary>
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Contact-keyed, with the same ContactId-plus-Query shape as the other contact rollups. Only
    ''' the class name, written as xsi:type when held in a TargetRollup member, separates it from
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupQuoteByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Account-keyed counterpart of TargetRollupQuoteByContact, holding an AccountId and a query
    ''' with no further checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupQuoteByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ContactId-plus-Query rollup. As with its siblings, the id and query are stored and returned
    ''' exactly as assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupOpportunityByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AccountId-plus-Query rollup. Swapping it for the contact-keyed version changes the id
    ''' element's name and the xsi:type, nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupOpportunityByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ContactId-plus-Query rollup, serialized by the same rules as the other contact-keyed classes
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupInvoiceByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AccountId-plus-Query rollup. Its class name is one of the nineteen entries that
    ''' TargetRollup's XmlInclude list needs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupInvoiceByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ContactId-plus-Query rollup. The Guid is always written, and the query only when it is not
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupIncidentByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AccountId-plus-Query rollup with the same unchecked storage as every rollup here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupIncidentByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the fixed-type rollups, this one names its entity at run time through EntityName and
    ''' identifies the record with EntityId. All three values are free-form, and nothing here checks
    ''' that the name and id belong together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupDynamic
        Inherits TargetRollup
        
        ''' <summary>
        ''' A Nothing name omits the EntityName element, while the EntityId Guid is still written,
        ''' since only reference-typed members can be left out.
        ''' </summary>
        Private entityNameField As String
        
        ''' <summary>
        ''' A value type again, so an unset EntityId is still serialized with the default Guid.
        ''' </summary>
        Private entityIdField As System.Guid
        
        ''' <summary>
        ''' The query runs against the entity named above only by convention of the caller. This
        ''' class does not compare it with QueryBase.EntityName.
        ''' </summary>
        Private queryField As QueryBase
        
        Public Property EntityName() As String
            Get
                Return Me.entityNameField
            End Get
            Set
                Me.entityNameField = value
            End Set
        End Property
        
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ContactId-plus-Query rollup. Like all rollups here, it has no constructor, so both values
    ''' start at their type defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupContractByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AccountId-plus-Query rollup, the account-keyed partner of TargetRollupContractByContact.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupContractByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Keys on OpportunityId instead of an account or contact id. That is the third id element name
    ''' used by these rollups, alongside AccountId and ContactId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupAnnotationByOpportunity
        Inherits TargetRollup
        
        ''' <summary>
        ''' A value-type id, written as an OpportunityId element whether or not it was assigned.
        ''' </summary>
        Private opportunityIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ContactId-plus-Query rollup, one of three annotation rollups that differ only in which id
    ''' they carry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupAnnotationByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AccountId-plus-Query rollup, completing the account, contact and opportunity trio for
    ''' annotations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupAnnotationByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' OpportunityId-plus-Query rollup, shaped like TargetRollupAnnotationByOpportunity but a
    ''' distinct class with its own xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupActivityPointerByOpportunity
        Inherits TargetRollup
        
        Private opportunityIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property OpportunityId() As System.Guid
            Get
                Return Me.opportunityIdField
            End Get
            Set
                Me.opportunityIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ContactId-plus-Query rollup. The getter returns the same query object that was assigned, so
    ''' later edits to it are what gets serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupActivityPointerByContact
        Inherits TargetRollup
        
        Private contactIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property ContactId() As System.Guid
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
            End Set
        End Property
        
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AccountId-plus-Query rollup and the last of the nineteen subclasses listed on TargetRollup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class TargetRollupActivityPointerByAccount
        Inherits TargetRollup
        
        Private accountIdField As System.Guid
        
        Private queryField As QueryBase
        
        Public Property AccountId() As System.Guid
            Get
                Return Me.accountIdField
            End Get
            Set
                Me.accountIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every rollup Query member, it accepts either QueryBase subclass. Only the two
        ''' subclasses named in QueryBase's XmlInclude can be serialized through it.
        ''' </summary>
        Public Property Query() As QueryBase
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class
    
End Namespace

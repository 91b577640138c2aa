' Declares the enumerations and completion-handler delegates used to exchange typed values with
' the remote web service through XmlSerializer. Each enum has an XmlType namespace, so its values
' are read and written under the matching schema namespace. Query operators and sort and join
' kinds use the Query namespace. Rights, privilege depth, ownership, rollup and routing options
' use CoreTypes. Entity names and per-entity states use WebServices. An enum value travels as its
' member name, not its number, so the names form the contract with the service, while member order
' only fixes the numbers seen in code.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK

    ''' <summary>
    ''' Flags marks the members as bits that combine with Or: ReadAccess Or WriteAccess Or
    ''' ShareAccess gives 1 + 2 + 64 = 67. XmlSerializer writes a combined value as the
    ''' space-separated names, here "ReadAccess WriteAccess ShareAccess", and reads that list back
    ''' into the same sum.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.FlagsAttribute(), _
     System.SerializableAttribute()> _
    Public Enum AccessRights
        ''' <summary>
        ''' Each member owns one distinct power of two from 1 to 128, so any mix fits in the low
        ''' eight bits and one right is tested with (value And ReadAccess) &lt;&gt; 0.
        ''' </summary>
        ReadAccess = 1
        WriteAccess = 2
        AppendAccess = 4
        AppendToAccess = 8
        CreateAccess = 16
        DeleteAccess = 32
        ShareAccess = 64
        ''' <summary>
        ''' A further right needs the next unused bit, 256; giving it an existing bit would make the
        ''' two rights impossible to tell apart in a combined value.
        ''' </summary>
        AssignAccess = 128
    End Enum

    ''' <summary>
    ''' XmlType sets no TypeName, so the XML type name is the enum's own name and renaming it
    ''' changes what is written. With no explicit values, Active is 0 and Inactive is 1.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum AccountState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' In code Open is 0, Completed 1, Canceled 2 and Scheduled 3. Inserting a member before
    ''' Scheduled would shift its number but not its serialized name.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ActivityPointerState
        Open
        Completed
        Canceled
        Scheduled
    End Enum

    ''' <summary>
    ''' Same names in the same order as ActivityPointerState, so CType between the two by number
    ''' gives the matching name only while both keep this order.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum AppointmentState
        Open
        Completed
        Canceled
        Scheduled
    End Enum

    ''' <summary>
    ''' Closed takes the place Completed has in the activity states. Reading XML into this type
    ''' accepts only the texts Open, Closed or Canceled, matched with exact case; any other text
    ''' makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum BulkOperationState
        Open
        Closed
        Canceled
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum BusinessUnitState
        ''' <summary>
        ''' Active is 0, the default of any field of this type, so an unassigned value reads as
        ''' Active.
        ''' </summary>
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum CampaignActivityState
        Open
        Closed
        Canceled
    End Enum

    ''' <summary>
    ''' Shares its names and order with CampaignActivityState, so equal numbers mean equal names
    ''' across the two.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum CampaignResponseState
        Open
        Closed
        Canceled
    End Enum

    ''' <summary>
    ''' Only one member, so only 0 has a name, and XmlSerializer refuses to write any other number
    ''' of this type because no name matches it.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum CampaignState
        Active
    End Enum

    ''' <summary>
    ''' Operators for query conditions, 45 members numbered from Equal = 0 to NotEqualBusinessId =
    ''' 44 in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ConditionOperator
        Equal
        NotEqual
        GreaterThan
        LessThan
        GreaterEqual
        LessEqual
        ''' <summary>
        ''' The brackets let the VB keyword Like serve as a member name. They are not part of the
        ''' name, so it serializes as "Like"; In and On below work the same way.
        ''' </summary>
        [Like]
        NotLike
        [In]
        NotIn
        Between
        NotBetween
        Null
        NotNull
        ''' <summary>
        ''' Position fixes the number: Yesterday, the fifteenth member, is 14. Adding an operator
        ''' above it would renumber it and every later member, while their XML names stayed the
        ''' same.
        ''' </summary>
        Yesterday
        Today
        Tomorrow
        Last7Days
        Next7Days
        LastWeek
        ThisWeek
        NextWeek
        LastMonth
        ThisMonth
        NextMonth
        [On]
        OnOrBefore
        OnOrAfter
        LastYear
        ThisYear
        NextYear
        LastXHours
        NextXHours
        LastXDays
        NextXDays
        LastXWeeks
        NextXWeeks
        LastXMonths
        NextXMonths
        LastXYears
        NextXYears
        ''' <summary>
        ''' EqualUserId is 41 and NotEqualBusinessId, the last member, is 44. Members appended after
        ''' it keep every existing number.
        ''' </summary>
        EqualUserId
        NotEqualUserId
        EqualBusinessId
        NotEqualBusinessId
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ContactState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' Starts at Existing = 0 instead of an Active member, and Expired is 3.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ContractDetailState
        Existing
        Renewed
        Canceled
        Expired
    End Enum

    ''' <summary>
    ''' Draft is 0, Invoiced 1, Active 2, OnHold 3, Canceled 4 and Expired 5.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ContractState
        Draft
        Invoiced
        Active
        ''' <summary>
        ''' XmlEnum maps OnHold to the text "On Hold", which holds a space a VB identifier cannot.
        ''' The value stays 3 in code, and reading the bare text OnHold from XML fails because only
        ''' the mapped text is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("On Hold")> _
        OnHold
        Canceled
        Expired
    End Enum

    ''' <summary>
    ''' Handler shape for the Create completion event: the sender plus a CreateCompletedEventArgs
    ''' carrying the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Delegate Sub CreateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCompletedEventArgs)

    ''' <summary>
    ''' Takes the base AsyncCompletedEventArgs, so a Delete completion reports only Error, Cancelled
    ''' and UserState and has no result to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Delegate Sub DeleteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum DiscountTypeState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' Three members only: with no Scheduled, ActivityPointerState.Scheduled (3) converted by
    ''' number has no EmailState name and cannot be serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum EmailState
        Open
        Completed
        Canceled
    End Enum

    ''' <summary>
    ''' Member names are the lowercase entity names exactly as written on the wire, so they must not
    ''' be recased or renamed. none is 0 and is the default of an unassigned value, and account is
    ''' 1.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum EntityName
        none
        account
        activitymimeattachment
        activityparty
        activitypointer
        annotation
        annualfiscalcalendar
        appointment
        bulkoperation
        bulkoperationlog
        businessunit
        businessunitnewsarticle
        calendar
        calendarrule
        campaign
        campaignactivity
        campaignactivityitem
        campaignitem
        campaignresponse
        competitor
        constraintbasedgroup
        contact
        contract
        contractdetail
        contracttemplate
        customeraddress
        customeropportunityrole
        customerrelationship
        discount
        discounttype
        displaystring
        email
        equipment
        fax
        fixedmonthlyfiscalcalendar
        incident
        incidentresolution
        invoice
        invoicedetail
        kbarticle
        kbarticlecomment
        kbarticletemplate
        lead
        letter
        license
        list
        listmember
        monthlyfiscalcalendar
        ''' <summary>
        ''' After none the members run in alphabetical order, new_ names included. Adding an entity
        ''' at its alphabetical place renumbers every member after it, which matters to any code
        ''' that stores the numbers.
        ''' </summary>
        new_attended
        new_attributes
        new_authored
        new_campaignhistory
        new_criteria
        new_crosssellsuggestions
        new_hcpcontact
        new_installedproduct
        new_interests
        new_inventory
        new_lawinterests
        new_netdoc
        new_partrequest
        new_partsused
        new_purchasehistory
        new_salesstage
        new_secondaryinstitutions
        new_servciecode
        new_site
        new_sitecontact
        new_submitted
        new_timetrack
        new_trials
        opportunity
        opportunityclose
        opportunityproduct
        orderclose
        organization
        phonecall
        plugintype
        pricelevel
        privilege
        product
        productpricelevel
        quarterlyfiscalcalendar
        queue
        queueitem
        quote
        quoteclose
        quotedetail
        relationshiprole
        relationshiprolemap
        resource
        resourcegroup
        resourcespec
        role
        salesliterature
        salesliteratureitem
        salesorder
        salesorderdetail
        savedquery
        semiannualfiscalcalendar
        service
        serviceappointment
        site
        subject
        systemuser
        task
        team
        template
        territory
        uom
        uomschedule
        userquery
        usersettings
        wfprocess
        wfprocessinstance
    End Enum

    ''' <summary>
    ''' Execute completion handlers receive an ExecuteCompletedEventArgs, with the same sender and
    ''' argument layout as the other completion delegates here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Delegate Sub ExecuteCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteCompletedEventArgs)

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum FaxState
        Open
        Completed
        Canceled
    End Enum

    ''' <summary>
    ''' Fetch completion handlers follow the same pattern, with FetchCompletedEventArgs as the
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Delegate Sub FetchCompletedEventHandler(ByVal sender As Object, ByVal e As FetchCompletedEventArgs)

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum IncidentResolutionState
        Open
        Completed
        Canceled
    End Enum

    ''' <summary>
    ''' Active is 0, Resolved 1 and Canceled 2.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum IncidentState
        Active
        Resolved
        Canceled
    End Enum

    ''' <summary>
    ''' Paid sits between Closed and Canceled, so Canceled is 3 here but 2 in the three-member state
    ''' enums.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum InvoiceState
        Active
        Closed
        Paid
        Canceled
    End Enum

    ''' <summary>
    ''' Join kinds in the Query namespace: Inner is 0, LeftOuter 1 and Natural 2, and Inner is the
    ''' default of an unset value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum JoinOperator
        Inner
        LeftOuter
        Natural
    End Enum

    ''' <summary>
    ''' Draft is 0, Unapproved 1 and Published 2.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum KbArticleState
        Draft
        Unapproved
        Published
    End Enum

    ''' <summary>
    ''' Open is 0, Qualified 1 and Disqualified 2.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum LeadState
        Open
        Qualified
        Disqualified
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum LetterState
        Open
        Completed
        Canceled
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ListState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' And and Or are VB keywords, so they need brackets. They serialize as "And" and "Or", and
    ''' And, being 0, is the default of an unset value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum LogicalOperator
        [And]
        [Or]
    End Enum

    ''' <summary>
    ''' Every New_ state enum from here down to New_TrialsState has the same two members, Active 0
    ''' and Inactive 1. Each is still its own XML type, so a value of one must be converted before
    ''' it can be used as another.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_AttendedState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_AttributesState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_AuthoredState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_CampaignHistoryState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_CriteriaState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_CrossSellSuggestionsState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_HCPContactState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_InstalledProductState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_InterestsState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_InventoryState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_LawInterestsState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_NetDocState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_PartRequestState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_PartsUsedState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_PurchaseHistoryState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_SalesStageState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_SecondaryInstitutionsState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' Like the other New_ enums, this type's name is written as its XML type name, so it must keep
    ''' this exact spelling to match the service.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_ServcieCodeState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_SiteContactState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_SiteState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_SubmittedState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_TimeTrackState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum New_TrialsState
        Active
        Inactive
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum OpportunityCloseState
        Open
        Completed
        Canceled
    End Enum

    ''' <summary>
    ''' Open is 0, Won 1 and Lost 2; the closing enums around it use Open, Completed and Canceled
    ''' instead.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum OpportunityState
        Open
        Won
        Lost
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum OrderCloseState
        Open
        Completed
        Canceled
    End Enum

    ''' <summary>
    ''' Sort direction in the Query namespace. Ascending is 0, so an unset order reads as Ascending.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/Query"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum OrderType
        Ascending
        Descending
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum PhoneCallState
        Open
        Completed
        Canceled
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum PriceLevelState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' Basic is 0, Local 1, Deep 2 and Global 3. Global is a VB keyword, so it is bracketed, and it
    ''' serializes as "Global".
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum PrivilegeDepth
        Basic
        Local
        Deep
        [Global]
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum ProductState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' In the CoreTypes namespace, Caller is 0 and ListMemberOwner is 1.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum PropagationOwnershipOptions
        Caller
        ListMemberOwner
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum QuoteCloseState
        Open
        Completed
        Canceled
    End Enum

    ''' <summary>
    ''' Draft is 0, Active 1, Won 2 and Closed 3. Unlike OpportunityState there is no Lost member.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum QuoteState
        Draft
        Active
        Won
        Closed
    End Enum

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum RelationshipRoleState
        Active
        Inactive
    End Enum

    ''' <summary>
    ''' Retrieve and RetrieveMultiple completion handlers each receive their own event-args type but
    ''' keep the same sender and argument shape as the delegates above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Delegate Sub RetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312")> _
    Public Delegate Sub RetrieveMultipleCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveMultipleCompletedEventArgs)

    ''' <summary>
    ''' None is 0 and the default. XML names are case-sensitive, so this "None" and EntityName's
    ''' "none" are not interchangeable texts.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum RollupType
        None
        Related
        Extended
    End Enum

    ''' <summary>
    ''' Auto is 0, User 1 and Queue 2. None of these names are VB keywords, so they need no
    ''' brackets.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/crm/2006/CoreTypes"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.312"), _
     System.SerializableAttribute()> _
    Public Enum RouteType
        Auto
        User
        Queue
    End Enum

End Namespace

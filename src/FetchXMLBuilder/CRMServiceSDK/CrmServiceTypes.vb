Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FetchXMLBuilder.CRMServiceSDK

    ''' <summary>
    ''' Delete target for a territory. It carries only the id of the record to delete.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetDeleteTerritory
        Inherits CrmServiceSdk.TargetDelete

        ''' <summary>
        ''' The class is marked Serializable, so a binary formatter stores this private field under
        ''' its own name. Renaming it changes that stored form, while XmlSerializer ignores the
        ''' field.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' XmlSerializer reads and writes the public EntityId property, so the element name
                ' in the SOAP message follows the property name, not the field name.
                Return entityIdField
            End Get
            Set(ByVal value As System.Guid)
                ' The setter stores any Guid without checking it. Guid is a structure, so EntityId
                ' can never be Nothing.
                entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Quantify target for an invoice. It carries only the id.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQuantifyInvoice
        Inherits TargetQuantify

        ''' <summary>
        ''' The layout matches the territory target: one Guid field behind EntityId, and nothing
        ''' else added to what TargetQuantify holds.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' Me only qualifies the name here; the getter returns the same field that an
                ' unqualified reference would.
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                ' Guid is a structure, so assigning it copies the value, and later changes to the
                ' caller's variable do not reach this field.
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Queue target for a campaign activity. It carries only the id.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedCampaignActivity
        Inherits TargetQueued

        ''' <summary>
        ''' Each of the five queued targets below declares its own field and EntityId, so a change
        ''' to one does not carry over to the others.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' XmlSerializer writes a property only when it has both a getter and a setter.
                ' Removing this setter would drop EntityId from the message.
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Queue target for an email. It carries only the id.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedEmail
        Inherits TargetQueued

        ''' <summary>
        ''' The email target stores its id exactly as the campaign activity target does.
        ''' </summary>
        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                ' No event is raised or other state touched on assignment, so setting EntityId
                ' several times just keeps the last value.
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Queue target for a fax. It carries only the id.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedFax
        Inherits TargetQueued

        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' The getter has no side effects, so serializing the object any number of times
                ' gives the same EntityId.
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Queue target for a letter. It carries only the id.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedLetter
        Inherits TargetQueued

        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' The letter target repeats the same pattern: the property reads the private field
                ' directly.
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Queue target for a phone call. It carries only the id.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.microsoft.com/crm/2006/WebServices"), _
     DebuggerStepThrough(), _
     ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class TargetQueuedPhoneCall
        Inherits TargetQueued

        Private entityIdField As System.Guid

        '''<remarks/>
        Public Property EntityId() As System.Guid
            Get
                ' The phone call target's EntityId is read and written through the same single
                ' field.
                Return Me.entityIdField
            End Get
            Set(ByVal value As System.Guid)
                Me.entityIdField = value
            End Set
        End Property
    End Class

End Namespace

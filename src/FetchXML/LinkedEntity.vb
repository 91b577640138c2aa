Imports System.Collections.ObjectModel
Imports System.Xml

Namespace FetchXML
''' <summary>
''' A link-entity: LinkFrom is an attribute of this entity, LinkTo one of the entity that holds
''' the link.
''' </summary>
Public Class LinkedEntity
    Public Name As String
    ''' <summary>
    ''' LinkType, LinkFrom, LinkTo and LinkAlias have no default, so after New(Name) they are
    ''' Nothing. Attr writes nothing for them, and &amp; joins them as empty text in ToString.
    ''' </summary>
    Public LinkType As String
    Public LinkFrom As String
    Public LinkTo As String
    Public LinkAlias As String
    Public AllAttributes As Boolean
    ''' <summary>
    ''' These are plain names, unlike Entity's Attribute objects, so an alias or aggregate on a
    ''' link's attribute element is neither read nor written.
    ''' </summary>
    Public Attributes As New List(Of String)
    Public Orders As New Orders
    Public Filters As New Collection(Of Filter)

    Public Sub New(ByVal Name As String)
        Me.Name = Name
    End Sub

    Friend Sub New(ByVal Element As XmlElement)
        Name = Element.GetAttribute("name")
        LinkFrom = Element.GetAttribute("from")
        LinkTo = Element.GetAttribute("to")
        LinkAlias = Element.GetAttribute("alias")
        LinkType = Element.GetAttribute("link-type")
        ' There is no NoAttributes flag here: a link element with no attribute children just
        ' leaves Attributes empty.
        AllAttributes = XmlText.Children(Element, "all-attributes").Any
        ' Only attribute, all-attributes, order and filter children are read. Link-entity elements
        ' nested in this one are not read, and ToXML writes none.
        For Each Child As XmlElement In XmlText.Children(Element, "attribute")
            Attributes.Add(Child.GetAttribute("name"))
        Next
        For Each Child As XmlElement In XmlText.Children(Element, "order")
            Orders.Add(New Order(Child))
        Next
        For Each Child As XmlElement In XmlText.Children(Element, "filter")
            Filters.Add(New Filter(Child))
        Next
    End Sub

    Public Function ToXML() As String
        Dim Xml As String = "<link-entity" & XmlText.Attr("name", Name) & XmlText.Attr("from", LinkFrom) & XmlText.Attr("to", LinkTo) & _
            XmlText.Attr("alias", LinkAlias) & XmlText.Attr("link-type", LinkType) & ">"
        ' AllAttributes wins: while it is set, any names in Attributes stay in the list but are
        ' not written.
        If AllAttributes Then
            Xml &= "<all-attributes/>"
        Else
            For Each AttributeName As String In Attributes
                Xml &= "<attribute" & XmlText.Attr("name", AttributeName) & "/>"
            Next
        End If
        For Each Ordr As Order In Orders
            Xml &= Ordr.ToXML
        Next
        For Each Fltr As Filter In Filters
            Xml &= Fltr.ToXML
        Next
        Return Xml & "</link-entity>"
    End Function

    Public Overrides Function ToString() As String
        ' Name contact, LinkFrom parentcustomerid, LinkTo accountid and alias c give "contact
        ' (parentcustomerid = accountid) as c".
        Dim Text As String = Name & " (" & LinkFrom & " = " & LinkTo & ")"
        ' The Nothing test is needed because LinkAlias has no default, unlike the alias fields of
        ' Attribute and Condition.
        If LinkAlias IsNot Nothing AndAlso LinkAlias.Length > 0 Then Text &= " as " & LinkAlias
        Return Text
    End Function
End Class
End Namespace

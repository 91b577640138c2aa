Imports System.Collections.ObjectModel
Imports System.Xml

Namespace FetchXML
''' <summary>
''' The queried entity: which attributes it returns, its orders, filters and link-entities.
''' </summary>
Public Class Entity
    Public Name As String
    ''' <summary>
    ''' ToXML writes these only when neither AllAttributes nor NoAttributes is set.
    ''' </summary>
    Public Attributes As New Attributes
    Public Filters As New Collection(Of Filter)
    Public LinkedEntities As New LinkedEntities
    Public Orders As New Orders
    Public AllAttributes As Boolean
    ''' <summary>
    ''' NoAttributes outranks AllAttributes in ToXML. When it is true, no attribute or
    ''' all-attributes element is written, whatever the other two members hold.
    ''' </summary>
    Public NoAttributes As Boolean

    Public Sub New(ByVal Name As String)
        Me.Name = Name
    End Sub

    ''' <summary>
    ''' An entity element with neither attribute nor all-attributes children reads as NoAttributes.
    ''' </summary>
    Friend Sub New(ByVal Element As XmlElement)
        Name = Element.GetAttribute("name")
        ' Children are picked by element name, so their order across kinds in the source is not
        ' kept. ToXML always writes attributes, orders, filters and links in that fixed order.
        For Each Child As XmlElement In XmlText.Children(Element, "attribute")
            Attributes.Add(New Attribute(Child))
        Next
        ' Any is true as soon as one all-attributes child exists; that child's content is not
        ' read.
        AllAttributes = XmlText.Children(Element, "all-attributes").Any
        ' Attribute children are counted before this line runs, so an entity element that has
        ' attribute children never reads as NoAttributes.
        NoAttributes = Not AllAttributes AndAlso Attributes.Count = 0
        For Each Child As XmlElement In XmlText.Children(Element, "order")
            Orders.Add(New Order(Child))
        Next
        For Each Child As XmlElement In XmlText.Children(Element, "filter")
            Filters.Add(New Filter(Child))
        Next
        For Each Child As XmlElement In XmlText.Children(Element, "link-entity")
            LinkedEntities.Add(New LinkedEntity(Child))
        Next
    End Sub

    Public Function ToXML() As String
        Dim Xml As String = "<entity" & XmlText.Attr("name", Name) & ">"
        ' Case trace: AllAttributes true with NoAttributes false writes all-attributes;
        ' NoAttributes true writes nothing; both false writes each Attribute, which is nothing
        ' when the list is empty.
        If AllAttributes And Not NoAttributes Then
            Xml &= "<all-attributes/>"
        ElseIf Not NoAttributes Then
            For Each Att As Attribute In Attributes
                Xml &= Att.ToXML
            Next
        End If
        For Each Ordr As Order In Orders
            Xml &= Ordr.ToXML
        Next
        For Each Fltr As Filter In Filters
            Xml &= Fltr.ToXML
        Next
        For Each Link As LinkedEntity In LinkedEntities
            Xml &= Link.ToXML
        Next
        Return Xml & "</entity>"
    End Function
End Class

''' <summary>
''' A named Collection(Of Attribute) with no members of its own.
''' </summary>
Public Class Attributes
    Inherits Collection(Of Attribute)
End Class

Public Class LinkedEntities
    Inherits Collection(Of LinkedEntity)

    ''' <summary>
    ''' Puts NewLink in OldLink's place, keeping the order of the links.
    ''' </summary>
    Public Sub Replace(ByVal OldLink As LinkedEntity, ByVal NewLink As LinkedEntity)
        ' IndexOf compares with Equals, which LinkedEntity does not override, so OldLink must be
        ' the very instance held here. Otherwise IndexOf gives -1 and the indexer throws
        ' ArgumentOutOfRangeException.
        Me(IndexOf(OldLink)) = NewLink
    End Sub
End Class
End Namespace

Imports System.Xml

Namespace FetchXML
''' <summary>
''' One returned attribute of the entity, with its optional alias and aggregate.
''' </summary>
Public Class Attribute
    Public Name As String
    ''' <summary>
    ''' AttributeAlias and Aggregate start empty, so ToXML leaves them out and ToString's Length
    ''' checks never meet Nothing.
    ''' </summary>
    Public AttributeAlias As String = ""
    Public Aggregate As String = ""

    Public Sub New(ByVal Name As String)
        Me.Name = Name
    End Sub

    ''' <summary>
    ''' GetAttribute gives an empty string for a missing attribute, so an element without alias or
    ''' aggregate leaves those fields equal to their defaults.
    ''' </summary>
    Public Sub New(ByVal Element As XmlElement)
        Name = Element.GetAttribute("name")
        AttributeAlias = Element.GetAttribute("alias")
        Aggregate = Element.GetAttribute("aggregate")
    End Sub

    Public Function ToXML() As String
        Return "<attribute" & XmlText.Attr("name", Name) & XmlText.Attr("alias", AttributeAlias) & XmlText.Attr("aggregate", Aggregate) & "/>"
    End Function

    Public Overrides Function ToString() As String
        Dim Text As String = Name
        ' Aggregate wraps the name before the alias is added: Name revenue, Aggregate sum and
        ' alias total give "sum(revenue) as total".
        If Aggregate.Length > 0 Then Text = Aggregate & "(" & Text & ")"
        If AttributeAlias.Length > 0 Then Text &= " as " & AttributeAlias
        Return Text
    End Function
End Class
End Namespace

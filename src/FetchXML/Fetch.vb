Imports System.Xml

Namespace FetchXML
''' <summary>
''' The query being built: one entity under a fetch element. ToXML writes it as FetchXML and
''' New(XmlElement) reads back what ToXML writes.
''' </summary>
Public Class Fetch
    Public Entity As Entity
    Public Aggregate As Boolean

    Public Sub New(ByVal EntityName As String)
        Entity = New Entity(EntityName)
    End Sub

    ''' <summary>
    ''' Reads a fetch element; a document with no entity element throws.
    ''' </summary>
    Public Sub New(ByVal Element As XmlElement)
        If Element.Name <> "fetch" Then Throw New ApplicationException("The document is not a fetch element.")
        Aggregate = (Element.GetAttribute("aggregate") = "true")
        Dim EntityElement As XmlElement = Element.SelectSingleNode("entity")
        If EntityElement Is Nothing Then Throw New ApplicationException("The fetch element has no entity.")
        Entity = New Entity(EntityElement)
    End Sub

    Public Function ToXML() As String
        Return "<fetch mapping='logical'" & XmlText.Attr("aggregate", IIf(Aggregate, "true", "")) & ">" & Entity.ToXML & "</fetch>"
    End Function
End Class

''' <summary>
''' Writing helpers shared by the model's ToXML methods.
''' </summary>
Friend Module XmlText
    ''' <summary>
    ''' A quoted attribute, or nothing when the value is empty.
    ''' </summary>
    Friend Function Attr(ByVal Name As String, ByVal Value As String) As String
        If Value Is Nothing OrElse Value.Length = 0 Then Return ""
        Return " " & Name & "='" & FetchXMLBuilder.XMLFormatting.Format(Value) & "'"
    End Function

    Friend Function Children(ByVal Element As XmlElement, ByVal Name As String) As IEnumerable(Of XmlElement)
        Return Element.ChildNodes.OfType(Of XmlElement)().Where(Function(Child) Child.Name = Name)
    End Function
End Module
End Namespace

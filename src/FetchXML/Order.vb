Imports System.Collections.ObjectModel
Imports System.Xml

Namespace FetchXML
''' <summary>
''' Sorts the results by one attribute.
''' </summary>
Public Class Order
    Public Attribute As String
    ''' <summary>
    ''' This is False unless set, so New() gives an ascending order with no attribute.
    ''' </summary>
    Public Descending As Boolean

    Public Sub New()
    End Sub

    Public Sub New(ByVal Attribute As String, ByVal Descending As Boolean)
        Me.Attribute = Attribute
        Me.Descending = Descending
    End Sub

    Friend Sub New(ByVal Element As XmlElement)
        ' Only the exact text "true" reads as descending; "True" or "1" read as ascending.
        Me.New(Element.GetAttribute("attribute"), Element.GetAttribute("descending") = "true")
    End Sub

    Public Function ToXML() As String
        ' Boolean.ToString gives True or False, lowered here to true or false. The value is never
        ' empty, so the descending attribute is always written, descending='false' included.
        Return "<order" & XmlText.Attr("attribute", Attribute) & XmlText.Attr("descending", Descending.ToString.ToLower) & "/>"
    End Function

    Public Overrides Function ToString() As String
        ' The attribute name is followed by the direction, as in "createdon descending".
        Return Attribute & IIf(Descending, " descending", " ascending")
    End Function
End Class

''' <summary>
''' A named Collection(Of Order), used by both Entity and LinkedEntity, with no members of its own.
''' </summary>
Public Class Orders
    Inherits Collection(Of Order)
End Class
End Namespace

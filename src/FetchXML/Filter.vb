Imports System.Collections.ObjectModel
Imports System.Xml

Namespace FetchXML
''' <summary>
''' Only Or_Type changes the output. And_Type is both the default and the fallback when reading.
''' </summary>
Public Enum FilterType
    And_Type
    Or_Type
End Enum

''' <summary>
''' Conditions and nested filters joined by and or or.
''' </summary>
Public Class Filter
    Public Type As FilterType = FilterType.And_Type
    Public Conditions As New Collection(Of Condition)
    Public Filters As New Collection(Of Filter)

    Public Sub New()
    End Sub

    Friend Sub New(ByVal Element As XmlElement)
        ' Only the exact text "or" gives Or_Type. A missing type, "and" or any other value, "OR"
        ' included, reads as And_Type.
        If Element.GetAttribute("type") = "or" Then Type = FilterType.Or_Type
        For Each Child As XmlElement In XmlText.Children(Element, "condition")
            Conditions.Add(New Condition(Child))
        Next
        For Each Child As XmlElement In XmlText.Children(Element, "filter")
            Filters.Add(New Filter(Child))
        Next
    End Sub

    ''' <summary>
    ''' This is never empty, so ToXML always writes a type attribute, type='and' included.
    ''' </summary>
    Private ReadOnly Property TypeName() As String
        Get
            Return IIf(Type = FilterType.Or_Type, "or", "and")
        End Get
    End Property

    Public Function ToXML() As String
        Dim Xml As String = "<filter" & XmlText.Attr("type", TypeName) & ">"
        ' Conditions are written before nested filters, whatever their order in the source
        ' element.
        For Each Cond As Condition In Conditions
            Xml &= Cond.ToXML
        Next
        For Each Fltr As Filter In Filters
            Xml &= Fltr.ToXML
        Next
        Return Xml & "</filter>"
    End Function

    Public Overrides Function ToString() As String
        Dim Parts As New List(Of String)
        For Each Cond As Condition In Conditions
            Parts.Add(Cond.ToString)
        Next
        For Each Fltr As Filter In Filters
            Parts.Add("(" & Fltr.ToString & ")")
        Next
        ' The joiner comes from TypeName, and nested filters are wrapped in brackets. For example,
        ' a eq 1 followed by a nested or filter of b eq 2 and c eq 3 gives "a eq 1 and (b eq 2 or
        ' c eq 3)". An empty filter gives an empty string.
        Return String.Join(" " & TypeName & " ", Parts.ToArray)
    End Function
End Class
End Namespace

Imports System.Xml

Namespace FetchXML
''' <summary>
''' How many values an operator takes.
''' </summary>
Public Enum ValueType
    ''' <summary>
    ''' GetValueType returns None for every operator it does not list, including unknown or empty
    ''' operator strings.
    ''' </summary>
    None
    [Single]
    DoubleCouple
    Multiple
End Enum

''' <summary>
''' One test of an attribute against its values.
''' </summary>
Public Class Condition
    Public Attribute As String
    ''' <summary>
    ''' Only conditions made with New() keep "eq". The XML constructor overwrites it, with an empty
    ''' string when the element has no operator attribute.
    ''' </summary>
    Public ConditionOperator As String = "eq"
    Public AttributeAlias As String = ""
    Public Aggregate As String = ""
    ''' <summary>
    ''' ToXML picks its form from how many values are held, not from GetValueType.
    ''' </summary>
    Public Values As New List(Of String)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Reads the value attribute or, for several values, the value children.
    ''' </summary>
    Friend Sub New(ByVal Element As XmlElement)
        Attribute = Element.GetAttribute("attribute")
        ConditionOperator = Element.GetAttribute("operator")
        AttributeAlias = Element.GetAttribute("alias")
        Aggregate = Element.GetAttribute("aggregate")
        ' When an element has both a value attribute and value children, the attribute's value
        ' comes first, then the children in document order.
        If Element.HasAttribute("value") Then Values.Add(Element.GetAttribute("value"))
        For Each Child As XmlElement In XmlText.Children(Element, "value")
            Values.Add(Child.InnerText)
        Next
    End Sub

    Public Shared Function GetValueType(ByVal ConditionOperator As String) As ValueType
        Select Case ConditionOperator
            Case "between", "not-between"
                Return ValueType.DoubleCouple
            Case "in", "not-in"
                Return ValueType.Multiple
            Case "lt", "gt", "le", "ge", "eq", "ne", "like", "not-like", "on", "on-or-before", "on-or-after", _
                 "last-x-hours", "next-x-hours", "last-x-days", "next-x-days", "last-x-weeks", "next-x-weeks", _
                 "last-x-months", "next-x-months", "last-x-years", "next-x-years"
                Return ValueType.Single
            Case Else
                Return ValueType.None
        End Select
    End Function

    Public Function ToXML() As String
        Dim Xml As String = "<condition" & XmlText.Attr("attribute", Attribute) & XmlText.Attr("operator", ConditionOperator) & _
            XmlText.Attr("alias", AttributeAlias) & XmlText.Attr("aggregate", Aggregate)
        ' No values give a self-closing element, one value a value attribute, and two or more
        ' values value children; for example, Values a and b give two value elements inside
        ' condition. Attr drops a single empty value, so reading that output back gives a
        ' condition with no values.
        If Values.Count = 0 Then Return Xml & "/>"
        If Values.Count = 1 Then Return Xml & XmlText.Attr("value", Values(0)) & "/>"
        Xml &= ">"
        For Each Value As String In Values
            Xml &= "<value>" & FetchXMLBuilder.XMLFormatting.Format(Value) & "</value>"
        Next
        Return Xml & "</condition>"
    End Function

    Public Overrides Function ToString() As String
        ' Values are joined with a comma and a space, as in "statecode in 0, 1". With no values
        ' the text ends in a space.
        Return Attribute & " " & ConditionOperator & " " & String.Join(", ", Values.ToArray)
    End Function
End Class
End Namespace

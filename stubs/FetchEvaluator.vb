Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

''' <summary>
''' Runs a FetchXML query against the records of the data file and writes the result set the way
''' the CRM server's Fetch answers it: one result element a row, one element a returned attribute,
''' a linked entity's attributes as alias.attribute.
''' </summary>
Public Class FetchEvaluator
    Private Data As XmlDocument

    ''' <summary>
    ''' One joined row: every value of its records (keyed attribute, or alias.attribute for a
    ''' link) and the returned columns in the order the query asked for them.
    ''' </summary>
    Private Class Row
        Public Values As New Dictionary(Of String, String)
        Public Columns As New List(Of KeyValuePair(Of String, String))

        Public Function Merge(ByVal Other As Row) As Row
            Dim Joined As New Row
            For Each Pair As KeyValuePair(Of String, String) In Values.Concat(Other.Values)
                Joined.Values(Pair.Key) = Pair.Value
            Next
            Joined.Columns.AddRange(Columns)
            Joined.Columns.AddRange(Other.Columns)
            Return Joined
        End Function
    End Class

    Public Sub New(ByVal Data As XmlDocument)
        Me.Data = Data
    End Sub

    Public Function Evaluate(ByVal FetchXml As String) As String
        Dim Doc As New XmlDocument
        Try
            Doc.LoadXml(FetchXml)
        Catch ex As XmlException
            Throw New CrmException("The FetchXML is not well-formed: " & ex.Message)
        End Try
        Dim Fetch As XmlElement = Doc.DocumentElement
        Dim Entity As XmlElement = Fetch.SelectSingleNode("entity")
        If Fetch.Name <> "fetch" OrElse Entity Is Nothing Then Throw New CrmException("The query must be a fetch element that holds an entity element.")

        Dim Rows As List(Of Row) = Join(Entity, "", Records(Entity.GetAttribute("name")))
        Dim Orders As New List(Of String)
        Dim Descending As New List(Of Boolean)
        CollectOrders(Entity, "", Orders, Descending)
        Dim Comparer As New ValueComparer
        Dim Sorted As IEnumerable(Of Row) = Rows
        For i As Integer = 0 To Orders.Count - 1
            Dim Key As String = Orders(i)
            If i = 0 Then
                Sorted = If(Descending(i), Rows.OrderByDescending(Function(R) ValueOf(R, Key), Comparer), Rows.OrderBy(Function(R) ValueOf(R, Key), Comparer))
            Else
                Dim Ordered As IOrderedEnumerable(Of Row) = Sorted
                Sorted = If(Descending(i), Ordered.ThenByDescending(Function(R) ValueOf(R, Key), Comparer), Ordered.ThenBy(Function(R) ValueOf(R, Key), Comparer))
            End If
        Next

        ' The fetch element's count, page, top and distinct attributes are never read, so every
        ' joined row comes back, duplicates included, and morerecords is always 0, unlike the CRM
        ' server, which returns one page of rows, sets morerecords to 1 when more remain, and
        ' drops duplicate rows when distinct is true.
        Dim Result As New StringBuilder("<resultset morerecords='0'>")
        If Fetch.GetAttribute("aggregate") = "true" Then
            Result.Append("<result>")
            For Each Attribute As XmlElement In Entity.SelectNodes("attribute")
                ' Only count is accepted here, and it counts every joined row; the CRM server also
                ' takes countcolumn, sum, avg, min and max, and groups by attributes marked
                ' groupby, which this stub rejects because such attributes carry no aggregate of
                ' count.
                If Attribute.GetAttribute("aggregate") <> "count" Then Throw New CrmException("An aggregate query takes only attributes with aggregate='count'.")
                Result.Append(Element(If(Attribute.GetAttribute("alias") <> "", Attribute.GetAttribute("alias"), Attribute.GetAttribute("name")), Rows.Count.ToString))
            Next
            Result.Append("</result>")
        Else
            For Each R As Row In Sorted
                Result.Append("<result>")
                For Each Column As KeyValuePair(Of String, String) In R.Columns
                    Result.Append(Element(Column.Key, Column.Value))
                Next
                Result.Append("</result>")
            Next
        End If
        Return Result.Append("</resultset>").ToString
    End Function

    Private Shared Function Element(ByVal Name As String, ByVal Value As String) As String
        Return "<" & Name & ">" & System.Security.SecurityElement.Escape(Value) & "</" & Name & ">"
    End Function

    Private Shared Function ValueOf(ByVal R As Row, ByVal Key As String) As String
        Dim Value As String = Nothing
        R.Values.TryGetValue(Key, Value)
        Return Value
    End Function

    ''' <summary>
    ''' The rows of an entity or link-entity element over the candidate records: its filters keep
    ''' the records that pass, its link-entities join theirs (inner drops a record with no match,
    ''' outer keeps it).
    ''' </summary>
    Private Function Join(ByVal Entity As XmlElement, ByVal Prefix As String, ByVal Candidates As IEnumerable(Of XmlElement)) As List(Of Row)
        Dim Meta As XmlElement = Metadata(Entity.GetAttribute("name"))
        ' The returned columns: their names in the result and the attributes they read.
        Dim Asked As New List(Of KeyValuePair(Of String, String))
        If Entity.SelectSingleNode("all-attributes") IsNot Nothing Then
            For Each Attribute As XmlElement In Meta.SelectNodes("attribute")
                Asked.Add(New KeyValuePair(Of String, String)(Prefix & Attribute.GetAttribute("name"), Attribute.GetAttribute("name")))
            Next
        Else
            For Each Attribute As XmlElement In Entity.SelectNodes("attribute[not(@aggregate) or @aggregate='']")
                Dim Name As String = CheckAttribute(Meta, Attribute.GetAttribute("name"))
                Asked.Add(New KeyValuePair(Of String, String)(Prefix & If(Attribute.GetAttribute("alias") <> "", Attribute.GetAttribute("alias"), Name), Name))
            Next
        End If
        For Each Condition As XmlElement In Entity.SelectNodes("filter//condition")
            ConditionParts(Condition, Meta, New List(Of String))
        Next
        Dim Result As New List(Of Row)
        For Each Record As XmlElement In Candidates
            If Not Entity.SelectNodes("filter").Cast(Of XmlElement).All(Function(F) Passes(F, Record, Meta)) Then Continue For
            Dim R As New Row
            For Each Attribute As XmlElement In Meta.SelectNodes("attribute")
                Dim Name As String = Attribute.GetAttribute("name")
                If Record(Name) IsNot Nothing Then R.Values(Prefix & Name) = Record(Name).InnerText
            Next
            For Each Column As KeyValuePair(Of String, String) In Asked
                If Record(Column.Value) IsNot Nothing Then R.Columns.Add(New KeyValuePair(Of String, String)(Column.Key, Record(Column.Value).InnerText))
            Next
            Dim Joined As New List(Of Row) From {R}
            For Each Link As XmlElement In Entity.SelectNodes("link-entity")
                Dim LinkName As String = Link.GetAttribute("name")
                Dim FromAttribute As String = CheckAttribute(Metadata(LinkName), Link.GetAttribute("from"))
                Dim ToValue As String = ValueOf(R, Prefix & CheckAttribute(Meta, Link.GetAttribute("to")))
                Dim Matches As IEnumerable(Of XmlElement) = Records(LinkName).Where(Function(L) ToValue IsNot Nothing AndAlso L(FromAttribute) IsNot Nothing AndAlso _
                    String.Equals(L(FromAttribute).InnerText, ToValue, StringComparison.OrdinalIgnoreCase))
                Dim LinkRows As List(Of Row) = Join(Link, LinkAlias(Link) & ".", Matches)
                Dim NextRows As New List(Of Row)
                For Each Left As Row In Joined
                    If LinkRows.Count = 0 AndAlso Link.GetAttribute("link-type") = "outer" Then NextRows.Add(Left)
                    For Each Right As Row In LinkRows
                        NextRows.Add(Left.Merge(Right))
                    Next
                Next
                Joined = NextRows
            Next
            Result.AddRange(Joined)
        Next
        Return Result
    End Function

    ''' <summary>
    ''' The entity's orders, then those of its link-entities, keyed as the rows' values are.
    ''' </summary>
    Private Sub CollectOrders(ByVal Entity As XmlElement, ByVal Prefix As String, ByVal Orders As List(Of String), ByVal Descending As List(Of Boolean))
        Dim Meta As XmlElement = Metadata(Entity.GetAttribute("name"))
        For Each Order As XmlElement In Entity.SelectNodes("order")
            Orders.Add(Prefix & CheckAttribute(Meta, Order.GetAttribute("attribute")))
            Descending.Add(Order.GetAttribute("descending") = "true")
        Next
        For Each Link As XmlElement In Entity.SelectNodes("link-entity")
            CollectOrders(Link, LinkAlias(Link) & ".", Orders, Descending)
        Next
    End Sub

    Private Shared Function LinkAlias(ByVal Link As XmlElement) As String
        Return If(Link.GetAttribute("alias") <> "", Link.GetAttribute("alias"), Link.GetAttribute("name"))
    End Function

    Private Function Metadata(ByVal EntityName As String) As XmlElement
        For Each Entity As XmlElement In Data.SelectNodes("/crm/entity")
            If Entity.GetAttribute("name") = EntityName Then Return Entity
        Next
        Throw New CrmException("The entity '" & EntityName & "' does not exist.")
    End Function

    Private Function Records(ByVal EntityName As String) As IEnumerable(Of XmlElement)
        Return Metadata(EntityName).SelectNodes("record").Cast(Of XmlElement)()
    End Function

    Private Shared Function CheckAttribute(ByVal Meta As XmlElement, ByVal Name As String) As String
        For Each Attribute As XmlElement In Meta.SelectNodes("attribute")
            If Attribute.GetAttribute("name") = Name Then Return Name
        Next
        Throw New CrmException("The entity '" & Meta.GetAttribute("name") & "' has no attribute '" & Name & "'.")
    End Function

    ''' <summary>
    ''' An and filter passes when all its conditions and nested filters do, an or filter when any
    ''' does; an empty filter passes.
    ''' </summary>
    Private Function Passes(ByVal Filter As XmlElement, ByVal Record As XmlElement, ByVal Meta As XmlElement) As Boolean
        Dim Tests As New List(Of Boolean)
        For Each Child As XmlElement In Filter.ChildNodes.OfType(Of XmlElement)()
            If Child.Name = "condition" Then Tests.Add(Matches(Child, Record, Meta))
            If Child.Name = "filter" Then Tests.Add(Passes(Child, Record, Meta))
        Next
        If Filter.GetAttribute("type") = "or" Then Return Tests.Count = 0 OrElse Tests.Contains(True)
        Return Not Tests.Contains(False)
    End Function

    ''' <summary>
    ''' Checks a condition's attribute, operator and count of values; returns the attribute and
    ''' fills Values.
    ''' </summary>
    Private Function ConditionParts(ByVal Condition As XmlElement, ByVal Meta As XmlElement, ByVal Values As List(Of String)) As String
        Dim Name As String = CheckAttribute(Meta, Condition.GetAttribute("attribute"))
        Dim Op As String = Condition.GetAttribute("operator")
        If Condition.HasAttribute("value") Then Values.Add(Condition.GetAttribute("value"))
        Values.AddRange(Condition.SelectNodes("value").Cast(Of XmlElement).Select(Function(V) V.InnerText))
        Dim Needed As Integer = 0
        Select Case Op
            Case "null", "not-null"
            Case "between", "not-between"
                Needed = 2
            Case "eq", "ne", "lt", "gt", "le", "ge", "like", "not-like", "in", "not-in", "on", "on-or-before", "on-or-after"
                Needed = 1
            ' Any operator outside this list fails here, while the CRM server also supports many
            ' others, such as the relative date operators today and last-x-days.
            Case Else
                Throw New CrmException("The operator '" & Op & "' is not supported.")
        End Select
        If Values.Count < Needed OrElse (Needed = 2 AndAlso Values.Count <> 2) Then Throw New CrmException("The operator '" & Op & "' needs " & Needed & " value(s).")
        Return Name
    End Function

    ''' <summary>
    ''' SQL's rule for a missing value: only null matches it.
    ''' </summary>
    Private Function Matches(ByVal Condition As XmlElement, ByVal Record As XmlElement, ByVal Meta As XmlElement) As Boolean
        Dim Values As New List(Of String)
        Dim Name As String = ConditionParts(Condition, Meta, Values)
        Dim Op As String = Condition.GetAttribute("operator")
        Dim Value As String = If(Record(Name) Is Nothing, Nothing, Record(Name).InnerText)
        If Op = "null" Then Return Value Is Nothing
        If Value Is Nothing Then Return False
        Dim Comparer As New ValueComparer
        Select Case Op
            Case "not-null" : Return True
            Case "eq" : Return Comparer.Compare(Value, Values(0)) = 0
            Case "ne" : Return Comparer.Compare(Value, Values(0)) <> 0
            Case "lt" : Return Comparer.Compare(Value, Values(0)) < 0
            Case "gt" : Return Comparer.Compare(Value, Values(0)) > 0
            Case "le" : Return Comparer.Compare(Value, Values(0)) <= 0
            Case "ge" : Return Comparer.Compare(Value, Values(0)) >= 0
            Case "like", "not-like"
                Dim Pattern As String = "^" & Regex.Escape(Values(0)).Replace("%", ".*").Replace("_", ".") & "$"
                Return Regex.IsMatch(Value, Pattern, RegexOptions.IgnoreCase Or RegexOptions.Singleline) = (Op = "like")
            Case "in" : Return Values.Any(Function(V) Comparer.Compare(Value, V) = 0)
            Case "not-in" : Return Not Values.Any(Function(V) Comparer.Compare(Value, V) = 0)
            Case "between", "not-between"
                Return (Comparer.Compare(Value, Values(0)) >= 0 AndAlso Comparer.Compare(Value, Values(1)) <= 0) = (Op = "between")
            Case Else
                Dim Day As Integer = DateTime.Parse(Value, CultureInfo.InvariantCulture).Date.CompareTo(DateTime.Parse(Values(0), CultureInfo.InvariantCulture).Date)
                Return If(Op = "on", Day = 0, If(Op = "on-or-before", Day <= 0, Day >= 0))
        End Select
    End Function

    ''' <summary>
    ''' Numbers compare as numbers, dates as dates, anything else as text without regard to case;
    ''' a missing value sorts first.
    ''' </summary>
    Private Class ValueComparer
        Implements IComparer(Of String)

        Public Function Compare(ByVal x As String, ByVal y As String) As Integer Implements IComparer(Of String).Compare
            If x Is Nothing OrElse y Is Nothing Then Return If(x Is Nothing, If(y Is Nothing, 0, -1), 1)
            Dim xNumber, yNumber As Double
            ' Values compare by what both strings parse as, not by the attribute's declared type
            ' as on the CRM server, so a text attribute holding digits sorts and compares as
            ' numbers here, and other text compares ordinally without case rather than by the
            ' database's collation.
            If Double.TryParse(x, NumberStyles.Float, CultureInfo.InvariantCulture, xNumber) AndAlso Double.TryParse(y, NumberStyles.Float, CultureInfo.InvariantCulture, yNumber) Then Return xNumber.CompareTo(yNumber)
            Dim xDate, yDate As DateTime
            If DateTime.TryParse(x, CultureInfo.InvariantCulture, DateTimeStyles.None, xDate) AndAlso DateTime.TryParse(y, CultureInfo.InvariantCulture, DateTimeStyles.None, yDate) Then Return xDate.CompareTo(yDate)
            Return String.Compare(x, y, StringComparison.OrdinalIgnoreCase)
        End Function
    End Class
End Class

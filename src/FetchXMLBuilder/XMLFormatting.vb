Namespace FetchXMLBuilder
Public Class XMLFormatting
    ''' <summary>
    ''' Only apostrophes change, so O'Brien becomes O&amp;#x27;Brien; Nothing throws.
    ''' </summary>
    Public Shared Function Format(ByVal Input As String) As String
        Return Input.Replace("'", "&#x27;")
    End Function
End Class
End Namespace

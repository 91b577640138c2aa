Namespace FetchXMLBuilder
Public Class XMLFormatting
    ''' <summary>
    ''' Ampersands, less-than signs and apostrophes are escaped, so O'Brien becomes O&amp;#x27;Brien; Nothing throws.
    ''' </summary>
    Public Shared Function Format(ByVal Input As String) As String
        Return Input.Replace("&", "&amp;").Replace("<", "&lt;").Replace("'", "&#x27;")
    End Function
End Class
End Namespace

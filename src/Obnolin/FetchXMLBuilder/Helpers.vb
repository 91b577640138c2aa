' Holds the metadata shared across the builder in one module field and looks up an entity in it by
' name.
Imports Obnolin.FetchXMLBuilder.MetadataServiceSdk

Namespace Obnolin.FetchXMLBuilder
Module Helpers


    Friend CurrentMetadata As Metadata

    ''' <summary>
    ''' CurrentMetadata must be assigned first; returns the first entity whose name matches, else
    ''' Nothing.
    ''' </summary>
    Friend Function GetEntity(ByVal EntityName As String) As EntityMetadata
        For ContadorEntidades As Integer = 0 To CurrentMetadata.Entities.Length - 1
            If CurrentMetadata.Entities(ContadorEntidades).Name = EntityName Then
                Return CurrentMetadata.Entities(ContadorEntidades)
            End If
        Next
        Return Nothing
    End Function

End Module
End Namespace

' Holds the metadata that other code shares and finds one entity in it by name, returning the
' first exact match.
Namespace FetchXMLBuilder
Module Helpers

    Friend CurrentMetadata As FetchXMLBuilder.MetaDataServiceSDK.Metadata
    Friend cred As System.Net.NetworkCredential


    'Returns the Entity metadata for this EntityName   
  Friend Function GetEntity(ByVal EntityName As String) As MetaDataServiceSDK.EntityMetadata
            Dim i As Integer
            For i = 0 To CurrentMetadata.Entities.Length - 1
                If CurrentMetadata.Entities(i).Name = EntityName Then
                    Return CurrentMetadata.Entities(i)
                End If
            Next i
            ' Reached when no entity matches, including when the list is empty; callers get
            ' Nothing, not an error.
            Return Nothing

    End Function

End Module
End Namespace

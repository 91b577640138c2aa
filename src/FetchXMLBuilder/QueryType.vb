' Declares two enums; QueryType, with no access modifier, is Friend.
Namespace FetchXMLBuilder
Enum QueryType
    User
    Saved
End Enum

Public Enum RelationshipType
    ToRelationship
    FromRelationship
End Enum
End Namespace

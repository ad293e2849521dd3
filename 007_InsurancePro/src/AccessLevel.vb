''' <summary>
''' An agent's adminAccess value: 0 gives no administrator access, 1 (what MakeAdmin sets) full
''' access.
''' </summary>
Public Enum AccessLevel
    NoAccess = 0
    Admin = 1
End Enum

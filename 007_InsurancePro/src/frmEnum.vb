''' <summary>
''' The screens' numbers kept in topForm (the screen in front): the client screen sets 4, the
''' company screen 5, the others -1.
''' </summary>
Public Enum frmEnum As Short
    None = -1
    FindClient = 1
    ClientInfo = 4
    Companies = 5
End Enum

' Two kinds of item a directory listing can hold: file or directory.
Namespace FTP
Public Enum DirectoryEntryTypes
    File
    Directory
End Enum
End Namespace

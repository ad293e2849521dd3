' Reads, writes and deletes string values in the Windows registry through the ANSI advapi32
' functions, using HKEY_CURRENT_USER when no root key is passed. RegRead opens a key, copies one
' value into a fixed 1024-character buffer and returns an empty string on any failure. RegWrite
' sets a value, or deletes it when the text is blank. When the key is missing it calls RegCreate
' to make the key and then tries the open again. Every key handle that is opened successfully is
' closed before the function returns.
Option Strict Off
Option Explicit On
Module modTBRegistry

    'Win32 Registry Structures/Constants/API Functions
    Public Const HKEY_CLASSES_ROOT As Integer = &H80000000 ' types and file associations
    Public Const HKEY_CURRENT_USER As Integer = &H80000001 ' current desktop settings
    Public Const HKEY_LOCAL_MACHINE As Integer = &H80000002 ' hardware information
    Public Const HKEY_USERS As Integer = &H80000003
    Public Const HKEY_PERFORMANCE_DATA As Integer = &H80000004

    Private Structure FILETIME
        Dim dwLowDateTime As Integer
        Dim dwHighDateTime As Integer
    End Structure

    ''' <summary>
    ''' Passed by reference to RegCreateKeyEx as a default, all-zero instance.
    ''' </summary>
    Private Structure SECURITY_ATTRIBUTES
        Dim nLength As Integer
        Dim lpSecurityDescription As Integer
        Dim bInheritHandle As Boolean
    End Structure

    Private Const ERROR_FILE_NOT_FOUND As Integer = 2
    Private Const ERROR_BADKEY As Integer = 1010
    Public Const ERROR_SUCCESS As Integer = 0
    Public Const NO_ERROR As Integer = 0

    Private Const REG_SZ As Short = 1 ' Unicode nul terminated string 
    'Access Rights
    Private Const KEY_QUERY_VALUE As Integer = &H1
    Private Const KEY_SET_VALUE As Integer = &H2


    Private Const KEY_CREATE_SUB_KEY As Integer = &H4

    Private Const KEY_ENUMERATE_SUB_KEYS As Integer = &H8

    Private Const KEY_NOTIFY As Integer = &H10
    Private Const READ_CONTROL As Integer = &H20000
    Private Const SYNCHRONIZE As Integer = &H100000
    Private Const STANDARD_RIGHTS_READ As Integer = READ_CONTROL
    Private Const STANDARD_RIGHTS_WRITE As Integer = READ_CONTROL
    Private Const KEY_READ As Boolean = STANDARD_RIGHTS_READ Or KEY_QUERY_VALUE Or KEY_ENUMERATE_SUB_KEYS Or KEY_NOTIFY
    Private Const KEY_WRITE As Boolean = STANDARD_RIGHTS_WRITE Or KEY_SET_VALUE Or KEY_CREATE_SUB_KEY

    'Reg Create Type Values
    Private Const REG_OPTION_NON_VOLATILE As Short = 0

    'Reg Return Values
    Public Const REG_CREATED_NEW_KEY As Integer = 1
    Public Const REG_OPENED_EXISTING_KEY As Integer = 2

    'Win32 Registry API Functions
    Private Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Integer) As Integer
    ''' <summary>
    ''' The A aliases are the ANSI entry points, so String arguments are marshalled as single-byte
    ''' text.
    ''' </summary>
    Private Declare Function RegCreateKeyEx Lib "advapi32.dll" Alias "RegCreateKeyExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal Reserved As Integer, ByVal lpClass As String, ByVal dwOptions As Integer, ByVal samDesired As Integer, ByRef lpSecurityAttributes As SECURITY_ATTRIBUTES, ByRef phkResult As Integer, ByRef lpdwDisposition As Integer) As Integer
    Private Declare Function RegDeleteValue Lib "advapi32.dll" Alias "RegDeleteValueA" (ByVal hKey As Integer, ByVal lpValueName As String) As Integer
    Private Declare Function RegOpenKey Lib "advapi32" Alias "RegOpenKeyA" (ByVal hKey As Integer, ByVal lpValueName As String, ByRef phkResult As Integer) As Integer
    Private Declare Function RegOpenKeyEx Lib "advapi32" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    ''' <summary>
    ''' lpData is a caller-sized string buffer. lpcbData carries the buffer size in and the byte
    ''' count written back out.
    ''' </summary>
    Private Declare Function RegQueryValueEx Lib "advapi32" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByRef lpReserved As Integer, ByRef lpType As Integer, ByVal lpData As String, ByRef lpcbData As Integer) As Integer
    Private Declare Function RegSetValueEx Lib "advapi32" Alias "RegSetValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal Reserved As Integer, ByVal dwType As Integer, ByVal lpData As String, ByVal cbData As Integer) As Integer

    ''' <summary>
    ''' Returns the disposition, 1 for a new key and 2 for an existing one, or 0 if creation fails.
    ''' The handle is closed at once, so the call only makes sure the key exists.
    ''' </summary>
    Private Function RegCreate(ByRef sKey As String, Optional ByRef vntOptionalHKey As Object = Nothing) As Integer
        Dim lResult As Short
        Dim ptrulKey As Integer
        Dim ulDispositionKey As Integer
        Dim iSecurityAttributes As SECURITY_ATTRIBUTES
        Dim ulHKey As Integer
        ' Passing Nothing selects HKEY_CURRENT_USER. Any other value is converted to an Integer
        ' handle.
        If IsNothing(vntOptionalHKey) = True Then
            ulHKey = HKEY_CURRENT_USER
        Else
            ulHKey = vntOptionalHKey
        End If
        'create/open the specified key:
        lResult = RegCreateKeyEx(ulHKey, sKey, 0, "", REG_OPTION_NON_VOLATILE, KEY_WRITE, iSecurityAttributes, ptrulKey, ulDispositionKey)
        If lResult = ERROR_SUCCESS Then
            RegCreate = ulDispositionKey
            lResult = RegCloseKey(ptrulKey)
        End If
    End Function

    Public Function RegRead(ByRef sKey As String, ByRef sValueName As String, Optional ByRef vntOptionalHKey As Object = Nothing) As String
        'read the specified key data
        Dim lResult As Integer
        Dim ulHKey As Integer
        Dim ulKeyType As Integer
        Dim ptrulKey As Integer
        Dim sTmp As String
        Dim ulDataSize As Integer
        Dim sKeyValue As String
        sKeyValue = String.Empty
        If IsNothing(vntOptionalHKey) = True Then
            ulHKey = HKEY_CURRENT_USER
        Else
            ulHKey = vntOptionalHKey
        End If
        ulKeyType = REG_SZ

        'attempt to open the requested key:
        lResult = RegOpenKeyEx(ulHKey, sKey, 0, KEY_READ, ptrulKey)

        If lResult = ERROR_SUCCESS Then
            'retrieve the specified key value:
            sTmp = Space(1024)
            ulDataSize = 1024
            lResult = RegQueryValueEx(ptrulKey, sValueName, 0, ulKeyType, sTmp, ulDataSize)
            If lResult = ERROR_SUCCESS Then
                sKeyValue = Microsoft.VisualBasic.Left(sTmp, ulDataSize - 1)
            End If
            lResult = RegCloseKey(ptrulKey)
        End If

        RegRead = sKeyValue

    End Function

    Public Function RegWrite(ByRef sKey As String, ByRef sValueName As String, ByRef sValue As String, Optional ByRef vntOptionalHKey As Object = Nothing) As Short
        Dim lResult As Integer
        Dim ulHKey As Integer
        Dim ptrulKey As Integer
        Dim ulValueType As Integer = REG_SZ
        Dim elemWritten As Short
        If IsNothing(vntOptionalHKey) = True Then
            ulHKey = HKEY_CURRENT_USER
        Else
            ulHKey = vntOptionalHKey
        End If
        ' Trim means a value of spaces only is treated as empty, so the existing value is deleted
        ' rather than written.
        If Trim(sValue) <> "" Then
            Do

                lResult = RegOpenKeyEx(ulHKey, sKey, 0, KEY_SET_VALUE, ptrulKey)
                If lResult = ERROR_SUCCESS Then
                    ' The byte count is the string length plus one, for the null terminator the
                    ' REG_SZ type expects.
                    lResult = RegSetValueEx(ptrulKey, sValueName, 0, ulValueType, sValue, Len(sValue) + 1)
                    If lResult = ERROR_SUCCESS Then elemWritten = elemWritten + 1
                    lResult = RegCloseKey(ptrulKey)
                ElseIf lResult = ERROR_FILE_NOT_FOUND Or lResult = ERROR_BADKEY Then
                    'key does not exist; try again once it has been created
                    If RegCreate(sKey, ulHKey) <> 0 Then Continue Do
                End If
                Exit Do

            Loop
        Else
            'an empty value deletes the entry
            lResult = RegOpenKeyEx(ulHKey, sKey, 0, KEY_SET_VALUE, ptrulKey)
            If lResult = ERROR_SUCCESS Then
                lResult = RegDeleteValue(ptrulKey, sValueName)
                If lResult = ERROR_SUCCESS Then elemWritten = elemWritten + 1
                lResult = RegCloseKey(ptrulKey)
            End If

        End If

        ' The result is nonzero only after a successful set or delete. Otherwise the function
        ' returns its default of 0.
        If elemWritten > 0 Then
            RegWrite = True
        End If
    End Function
End Module

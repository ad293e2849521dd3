' Gathers shared helpers: agent-location lookups from the AgentLocations table, connection-string
' builders, an audit call to the ALF web service, T-SQL fragment builders for column-level
' encryption, a highest-check-number lookup, a password rule check and small value types. The
' encryption helpers work as a set. TableHasEncryption and FieldEncryptionAction decide which
' columns are affected. DecryptedTableSelection and FieldValueEncryptor build the SQL expressions.
' Any query using those expressions must run between EncryptionPreQuery and EncryptionPostQuery in
' the same session, because DecryptByKey and EncryptByKey only work while the symmetric key is
' open.
Imports InsurancePro.CloudStorage
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.Web
Imports PRISATRO.IP.SERVICE
Imports SqlHelper
Imports System.Net
Imports System.Data.SqlClient
Imports q = PRISATRO.Insurance.AU
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Partial Module modGlobal
    ''' <summary>
    ''' Keeps only the rows whose Agentid matches. When no list is passed, only this agent's rows
    ''' are queried. Callers that already hold the full list from GetLocations() can pass it in to
    ''' avoid one database trip per agent. An Agentid of 0 or less makes GetLocations return every
    ''' agent's rows, and the filter then keeps only rows carrying that same Agentid.
    ''' </summary>
    Public Function GetLocationIds(Agentid As Integer, Optional locations As List(Of AssignedLocations) = Nothing) As List(Of AssignedLocations)
        If locations Is Nothing Then
            locations = GetLocations(Agentid)
        End If

        Dim newKeys As New List(Of AssignedLocations)
        For Each al As AssignedLocations In locations
            If al.Agentid = Agentid Then
                newKeys.Add(al)
            End If
        Next


        Return newKeys
    End Function

    ''' <summary>
    ''' The default of -1, or any value of 0 or less, returns every agent's rows. A positive id adds
    ''' a parameterised filter. The Deleted != 1 test also drops rows whose Deleted is NULL, since a
    ''' NULL comparison is never true in SQL. The table's LocationId column is stored in agencyId.
    ''' </summary>
    Public Function GetLocations(Optional Agentid As Integer = -1) As List(Of AssignedLocations)
        Dim sqlParam As New List(Of SqlParameter)
        Dim CmdStr = "Select id,AgentId,LocationId,Deleted from dbo.AgentLocations with(nolock) where Deleted != 1"
        If Agentid > 0 Then
            CmdStr &= " and agentid = @agentid"
            sqlParam.Add(New SqlParameter("agentid", Agentid))
        End If

        Dim allLocations As New List(Of AssignedLocations)
        Dim currentLocation As AssignedLocations = Nothing

        Using reader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, CmdStr, sqlParam.ToArray)
            ' With no rows the loop is skipped, so callers get an empty list, never Nothing.
            If reader.HasRows = True Then
                While reader.Read
                    currentLocation = New AssignedLocations() With {
                        .id = Integer.Parse(reader("id")),
                        .Agentid = CInt(reader("agentid")),
                        .agencyId = CInt(reader("LocationId")),
                        .deleted = CBool(reader("deleted"))
                                    }
                    allLocations.Add(currentLocation)
                End While
            End If
        End Using
        Return allLocations
    End Function

    ''' <summary>
    ''' The ANSI entry point is used, so the fixed 128-character szCSDVersion is marshalled as
    ''' single-byte text. The structure's field order must match the Win32 layout exactly.
    ''' </summary>
    Private Declare Function GetVersionEx Lib "kernel32.dll" Alias "GetVersionExA" (ByRef lpVersionInformation As OSVERSIONINFO) As Integer
    Private Structure OSVERSIONINFO
        Public dwOSVersionInfoSize As Integer
        Public dwMajorVersion As Integer
        Public dwMinorVersion As Integer
        Public dwBuildNumber As Integer
        Public dwPlatformId As Integer
        <VBFixedString(128), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, sizeconst:=128)> Public szCSDVersion As String
    End Structure


    ''' <summary>
    ''' An empty user name switches to Windows authentication, and an empty database name omits
    ''' Initial Catalog. Example: ("S", "D", "", "") gives "Data Source=S;Initial
    ''' Catalog=D;Integrated Security=SSPI;Persist Security Info=True;". Example: ("S", "", "u",
    ''' "p") gives "Data Source=S;User ID=u;Password=p;".
    ''' </summary>
    Public Function CreateDBConnectionString(strServer As String, strDBName As String, strDBUser As String, strDBPass As String) As String
        Return "Data Source=" & strServer & ";" & IIf(String.IsNullOrEmpty(strDBName), String.Empty, "Initial Catalog=" & strDBName & ";") &
               IIf(String.IsNullOrEmpty(strDBUser), "Integrated Security=SSPI;Persist Security Info=True;", "User ID=" & strDBUser & ";Password=" & strDBPass & ";")
    End Function

    ''' <summary>
    ''' Always appends port 1855 to the server and always uses Windows authentication with a
    ''' 45-second connect timeout. Example: ("S", "D") gives "Data Source=S,1855;Initial
    ''' Catalog=D;Integrated Security=SSPI;Connection Timeout=45;".
    ''' </summary>
    Public Function CreateDBConnectionStringIP(strServer As String, Optional ByVal strDBName As String = "") As String
        Return "Data Source=" & strServer & ",1855;" & IIf(String.IsNullOrEmpty(strDBName), String.Empty, "Initial Catalog=" & strDBName) & ";Integrated Security=SSPI;Connection Timeout=45;"
    End Function

    ''' <summary>
    ''' Setting SecurityProtocol is process-wide, so every later ServicePointManager connection also
    ''' uses TLS 1.2. The endpoint is chosen by IsTestOrDeveloperMachine. The call sends the current
    ''' login name, machine name, IP address and OS name with each entry.
    ''' </summary>
    Public Sub WriteAlfAudit(ScreenName As String, ActiontoLog As String, Message As String)
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        Dim LibraryName As String = String.Empty
        Dim ALFService As ALFAudit.ALFService = WebReferenceHelper.GetALFAudit(IsTestOrDeveloperMachine())
        ALFService.LogAuditToALF(gAlfAuthenticate, PRISATROAccount, gIPAflProdID, LibraryName, ScreenName, currentLogin.Name,
                                 System.Environment.MachineName, GetIPAddress(), GetOSName(), ActiontoLog, Message, "")
    End Sub

    Enum MessageType
        [Error]
        Warning
        Tip
    End Enum

    ''' <summary>
    ''' These read-only wrappers expose the module-level authentication and product GUIDs so callers
    ''' cannot reassign them.
    ''' </summary>
    Public ReadOnly Property AlfAuthenticationGUID As Guid
        Get
            Return gAlfAuthenticate
        End Get
    End Property
    Public ReadOnly Property IPAlfProductID As Guid 'Insurance Pro
        Get
            Return gIPAflProdID
        End Get
    End Property

    ''' <summary>
    ''' Prepends decrypted copies of the encrypted columns, aliased to their plain names, to the
    ''' caller's selector; unlisted tables get only the selector. Example: ("AgentInfo", "*", "a")
    ''' gives "CONVERT(VARCHAR(256),DecryptByKey(CONVERT(VARBINARY(256),a.[Password_enc])))
    ''' [password],a.*". Table names match case-insensitively. The result is always a String despite
    ''' the Object return type.
    ''' </summary>
    Function DecryptedTableSelection(ByRef table As String, Optional ByRef otherSelector As String = "*", Optional ByRef prefix As String = "") As Object
        Dim otherFields As String = If(prefix <> "", prefix & "." & otherSelector, otherSelector)
        Dim selectStr As String = otherFields

        Select Case table.ToLower
            Case "agentinfo"
                selectStr = FieldValueDecryptor("Password_enc", "password", prefix) & "," & otherFields
            Case "bankaccountdetails"
                selectStr = FieldValueDecryptor("AccountNumber_enc", "accountNumber", prefix) & "," & otherFields
            Case "bridgeinfo", "clientinfo", "tempinfo"
                selectStr = FieldValueDecryptor("DL1_enc", "dl1", prefix) & "," &
                            FieldValueDecryptor("DL2_enc", "dl2", prefix) & "," &
                            FieldValueDecryptor("DL3_enc", "dl3", prefix) & "," &
                            FieldValueDecryptor("DL4_enc", "dl4", prefix) & "," &
                            FieldValueDecryptor("DL5_enc", "dl5", prefix) & "," &
                            FieldValueDecryptor("DL6_enc", "dl6", prefix) & "," &
                            FieldValueDecryptor("SSN1_enc", "ssn1", prefix) & "," &
                            FieldValueDecryptor("SSN2_enc", "ssn2", prefix) & "," &
                            FieldValueDecryptor("SSN3_enc", "ssn3", prefix) & "," &
                            FieldValueDecryptor("SSN4_enc", "ssn4", prefix) & "," &
                            FieldValueDecryptor("SSN5_enc", "ssn5", prefix) & "," &
                            FieldValueDecryptor("SSN6_enc", "ssn6", prefix) & "," & otherFields
            Case "emailaccounts"
                selectStr = FieldValueDecryptor("Password_enc", "password", prefix) & "," &
                            FieldValueDecryptor("smtpAuthPassword_enc", "smtpAuthPassword", prefix) & "," & otherFields
        End Select
        Return selectStr
    End Function

    ''' <summary>
    ''' Closes the key opened by EncryptionPreQuery; send it after the last statement that decrypts
    ''' or encrypts.
    ''' </summary>
    Function EncryptionPostQuery() As String
        Return "CLOSE SYMMETRIC KEY PasswordFieldSymmetricKey;"
    End Function


    ''' <summary>
    ''' Opens the key for the current session only; it must precede any statement built with
    ''' FieldValueDecryptor or FieldValueEncryptor.
    ''' </summary>
    Function EncryptionPreQuery() As String
        Return "OPEN SYMMETRIC KEY PasswordFieldSymmetricKey DECRYPTION BY CERTIFICATE PasswordFieldCertificate;"
    End Function

    Enum EncryptionAction
        None
        Encrypt
        Ignore
    End Enum
    ''' <summary>
    ''' Encrypt marks a plain column whose value must be written through FieldValueEncryptor. Ignore
    ''' marks the stored *_enc column itself, and None leaves the field untouched. Example:
    ''' ("ClientInfo", "SSN3") gives Encrypt, ("ClientInfo", "ssn3_enc") gives Ignore, and
    ''' ("ClientInfo", "Name") gives None. Both names match case-insensitively.
    ''' </summary>
    Function FieldEncryptionAction(ByRef table As String, ByRef field As String) As modGlobal.EncryptionAction
        Dim action As modGlobal.EncryptionAction = EncryptionAction.None
        Select Case table.ToLower
            Case "agentinfo"
                Select Case field.ToLower
                    Case "password"
                        action = EncryptionAction.Encrypt
                    Case "password_enc"
                        action = EncryptionAction.Ignore
                End Select
            Case "bankaccountdetails"
                Select Case field.ToLower
                    Case "accountnumber"
                        action = EncryptionAction.Encrypt
                    Case "accountnumber_enc"
                        action = EncryptionAction.Ignore
                End Select
            Case "bridgeinfo", "clientinfo", "tempinfo"
                Select Case field.ToLower
                    Case "dl1", "dl2", "dl3", "dl4", "dl5", "dl6", "ssn1", "ssn2", "ssn3", "ssn4", "ssn5", "ssn6"
                        action = EncryptionAction.Encrypt
                    Case "dl1_enc", "dl2_enc", "dl3_enc", "dl4_enc", "dl5_enc", "dl6_enc", "ssn1_enc", "ssn2_enc", "ssn3_enc", "ssn4_enc", "ssn5_enc", "ssn6_enc"
                        action = EncryptionAction.Ignore
                End Select
            Case "emailaccounts"
                Select Case field.ToLower
                    Case "password", "smtpauthpassword"
                        action = EncryptionAction.Encrypt
                    Case "password_enc", "smtpauthpassword_enc"
                        action = EncryptionAction.Ignore
                End Select
        End Select
        Return action
    End Function

    ''' <summary>
    ''' Example: ("DL1_enc", "dl1") gives
    ''' "CONVERT(VARCHAR(256),DecryptByKey(CONVERT(VARBINARY(256),[DL1_enc]))) [dl1]". The alias
    ''' lets readers fetch the column by its plain name.
    ''' </summary>
    Function FieldValueDecryptor(ByRef fieldName As String, ByRef fieldAlias As String, Optional ByRef prefix As String = "") As String
        Return "CONVERT(VARCHAR(256),DecryptByKey(CONVERT(VARBINARY(256)," & If(prefix <> "", prefix & ".", "") & "[" & fieldName & "]))) [" & fieldAlias & "]"
    End Function

    Function FieldValueEncryptor(ByRef fieldValue As String, Optional ByRef isParamName As Boolean = True) As String
        Return "CONVERT(VARCHAR(256), EncryptByKey(Key_GUID('PasswordFieldSymmetricKey'), CONVERT(VARCHAR(256), " &
               If(isParamName, "@", "") & fieldValue & ")))"
    End Function
    ''' <summary>
    ''' Lists the same six tables as DecryptedTableSelection and FieldEncryptionAction, so a table
    ''' added to one list must be added to the others. The return type is implicit Object holding a
    ''' Boolean.
    ''' </summary>
    Function TableHasEncryption(ByRef table As String)
        Dim result As Boolean = False
        Select Case table.ToLower
            Case "agentinfo", "bankaccountdetails", "bridgeinfo", "clientinfo", "emailaccounts", "tempinfo"
                result = True
        End Select
        Return result
    End Function

    ''' <summary>
    ''' TRY_CAST yields NULL for non-numeric check numbers, so MAX skips them. Example: "101",
    ''' "102A" and "99" give 101. With no rows, or no numeric values, MAX is NULL and 0 is returned.
    ''' </summary>
    Function MaxCheckNum(intbnkid As Integer) As Integer
        Dim intMaxCkNo As Integer = 0
        Using oReader As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text,
                                                                 "Select MAX(try_Cast(checknum as int)) as ckNum
                                                                from writecheck With (nolock)
                                                                where bankid = @bankid ",
                                                                New SqlClient.SqlParameter("bankid", intbnkid))
            If oReader.Read AndAlso Not IsDBNull(oReader("ckNum")) Then
                intMaxCkNo = CInt(oReader("ckNum"))
            End If
        End Using
        Return intMaxCkNo
    End Function

    ''' <summary>
    ''' Returns "Validated" on success; otherwise returns the message for the first failing rule,
    ''' checked in the order length, uppercase, lowercase, digit, special character. Example:
    ''' "abcdefg1!" passes the length check (9) but has no uppercase letter, so the uppercase
    ''' message comes back. The special-character class also counts spaces and non-ASCII letters.
    ''' </summary>
    Function IsValidPassword(password As String) As String

        Dim res As String = "Validated"

        Dim regExpPwdUpperCase As Regex = New Regex("[A-Z]")
        Dim regExpPwdLowerCase As Regex = New Regex("[a-z]")
        Dim regExpPwdNumeric As Regex = New Regex("[0-9]")
        Dim regExpPwdSpecialChar As Regex = New Regex("[^a-zA-Z0-9]")

        If String.IsNullOrEmpty(password) Then
            res = "Password must be at least 8 characters long with combination of letters, numbers and at least one special character."
        Else
            If password.Length < 8 Then
                res = "Password must contain at least 8 characters."
            ElseIf regExpPwdUpperCase.Matches(password).Count < 1 Then
                res = "Password must contain at least one uppercase letter (ex: A,B,C.. etc)."
            ElseIf regExpPwdLowerCase.Matches(password).Count < 1 Then
                res = "Password must contain at least one lowercase letter (ex: a,b,c.. etc)."
            ElseIf regExpPwdNumeric.Matches(password).Count < 1 Then
                res = "Password must contain at least 1 number (ex: 0,1,3.. etc)."
            ElseIf regExpPwdSpecialChar.Matches(password).Count < 1 Then
                res = "Password must contain at least 1 special character."
            End If
        End If


        Return res
    End Function

#Region "ItemWithTag Class"
    ''' <summary>
    ''' Because ToString returns Value, anything that shows the object through ToString displays its
    ''' text. Tag carries any caller object, and id stays -1 when not given.
    ''' </summary>
    Public Class ItemWithTag
        Public Overrides Function ToString() As String
            Return _Value
        End Function

        Public Sub New(ByVal value As String, tag As Object, Optional id As Integer = -1)
            _Value = value
            _Tag = tag
            _ID = id
        End Sub
        Private _Value As String
        Public Property Value() As String
            Get
                Return _Value
            End Get
            Set(value As String)
                _Value = value
            End Set
        End Property

        Private _Tag As Object
        Public Property Tag() As Object
            Get
                Return _Tag
            End Get
            Set(value As Object)
                _Tag = value
            End Set
        End Property

        Private _ID As Integer
        Public Property id() As Integer
            Get
                Return _ID
            End Get
            Set(value As Integer)
                _ID = value
            End Set
        End Property
    End Class
#End Region

    ''' <summary>
    ''' The setter pads with spaces or truncates so Value always has exactly mSize characters.
    ''' Example with size 5: "ab" becomes "ab   " and "abcdefg" becomes "abcde". Size must fit in a
    ''' Short. A default instance has mSize 0, so any assignment stores an empty string.
    ''' </summary>
    Public Structure FixedLengthString
        Public mValue As String, mSize As Short
        Sub New(ByVal Size As Integer)
            mSize = CShort(Size)
            mValue = New String(" "c, mSize)
        End Sub
        Public Property Value() As String
            Get
                Return mValue
            End Get
            Set(ByVal newValue As String)
                If (newValue.Length < mSize) Then
                    mValue = newValue & New String(" "c, (mSize - newValue.Length))
                Else
                    mValue = newValue.Substring(0, mSize)
                End If
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' The margins are held as strings, so callers convert them before numeric use.
    ''' </summary>
    Public Structure printerMargins
        Public margin_left As String
        Public margin_right As String
        Public margin_top As String
        Public margin_bottom As String
    End Structure
End Module

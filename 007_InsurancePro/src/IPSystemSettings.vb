' Reads and writes text values in the SystemSettings table, looked up by a text key. The enum
' overloads turn a setting into its member name, or into the user name, an underscore and the
' member name, then call the string-key overloads. Those run parameterized SQL on the configured
' connection string. Reads give back the first matching value, or an empty string when no row
' matches. Saves try an update and insert only when no row changed. Both log the key and stack
' trace on failure and rethrow.
Imports System.Data
Imports System.Data.SqlClient
''' <summary>
''' Settings are key/value rows. System keys are the enum name. User keys are "UserName_Setting",
''' e.g. "admin_VelsaRioUserName".
''' </summary>
Public Module IPSystemSettings
    Public Function GetValue(ByVal setting As IPSettings) As String
        Return GetValue(setting.ToString())
    End Function

    Public Function GetValue(ByVal UserName As String, ByVal setting As IPSettings) As String
        ' For user "clerk" and AgencyBuzzLogin, the key is "clerk_AgencyBuzzLogin".
        Return GetValue(CreateUserNameKey(UserName, setting))
    End Function
    ''' <summary>
    ''' gets a system setting value - for this user
    ''' </summary>
    ''' <param name="key"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue(ByVal key As String) As String
        Dim value As String
        Dim strSQL As String = "SELECT [value] FROM SystemSettings WITH (NOLOCK) WHERE [key]=@key"
        ' Preset so a missing key returns an empty string, not Nothing.
        value = String.Empty

        Try
            Using dr As SqlDataReader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, strSQL, New SqlParameter("key", key))
                If dr.HasRows Then
                    ' Only the first row is read, so with duplicate keys the other rows are
                    ' ignored.
                    dr.Read()
                    value = DataConvert.ToString(dr("value"), String.Empty)
                End If
            End Using
            Return value
        Catch ex As Exception
            Logging.Log(String.Format("Error loading value for key {0}. Error:{1} Stack: {2}", key, ex.Message, ex.StackTrace))
            ' Throw keeps the original stack trace, so callers still have to handle the failure.
            Throw
        End Try
    End Function
    Public Sub SaveValue(ByVal setting As IPSystemSettings.IPSettings, ByVal val As String)
        SaveValue(setting.ToString(), val)
    End Sub

    Public Sub SaveValue(ByVal UserName As String, ByVal setting As IPSystemSettings.IPSettings, ByVal val As String)
        SaveValue(CreateUserNameKey(UserName, setting), val)
    End Sub
    ''' <summary>
    ''' saves a system setting - for this user
    ''' </summary>
    ''' <param name="key"></param>
    ''' <param name="val"></param>
    ''' <remarks></remarks>
    Public Sub SaveValue(ByVal key As String, ByVal val As String)
        Dim updateSQL As String = "UPDATE SystemSettings SET [value] = @value WHERE [key] = @key"
        Dim params As New List(Of SqlParameter)

        params.Add(New SqlParameter("value", val))
        params.Add(New SqlParameter("key", key))

        Try
            'try and update
            If (SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, updateSQL, params.ToArray()) < 1) Then
                ' Reached when the UPDATE changed zero rows, meaning the key is not stored yet.
                updateSQL = "INSERT INTO SystemSettings ([key],[value]) VALUES (@key,@value)"
                ' New parameter objects are built because the earlier ones are already attached to
                ' the first command.
                params.Clear()
                params.Add(New SqlParameter("value", val))
                params.Add(New SqlParameter("key", key))
                SqlHelper.ExecuteNonQuery(Setup.ServerConfig.ConnectionString, CommandType.Text, updateSQL, params.ToArray())
            End If
        Catch ex As Exception
            Logging.Log(String.Format("Unable to save value for key {0}. Error:{1} Stack: {2}", key, ex.Message, ex.StackTrace))
            Throw
        End Try
    End Sub
    Private Function CreateUserNameKey(ByVal UserName As String, ByVal setting As IPSettings) As String
        Return String.Format("{0}_{1}", UserName, setting.ToString())
    End Function
    ''' <summary>
    ''' Member names are the stored keys, so renaming a member leaves its existing rows unreachable.
    ''' </summary>
    Public Enum IPSettings
        EZLynxAccountUser
        EZLynxAccountPassword
        AgencyBuzzSystemLogin
        AgencyBuzzLogin
        AgencyBuzzPassword
        VelsaRioUserName
    End Enum
End Module

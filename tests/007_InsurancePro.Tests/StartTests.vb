Imports System.Diagnostics
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' The program as its users start it: InsurancePro.exe's own Main (My.Application, MyApplication_Startup, frmMain)
''' run in an application domain of its own (its settings, cache and login are shared state), against 009's
''' services (009_IPServices/start.sh: xsp4, the SQL Server stand-in and the demo account 999999). The demo is
''' chosen on frmDemo, an agent of the demo agency database logs in on frmLogin, and frmMain must come up.
''' </summary>
<Collection("desktop start")>
Public Class StartTests

    Private Const SqlPort As Integer = 14330
    Private Const ServicesPort As Integer = 8089

    <Fact>
    Public Sub StartsOnTheDemoDatabaseAndLogsIn()
        Dim started As Boolean = Not Listening(ServicesPort)
        RunScript("start.sh")
        Dim demo As String = "Data Source=127.0.0.1," & SqlPort & ";Initial Catalog=IP_IPDemo;User ID=iptest;Password=pw;"
        Dim first As Object
        Using conn As New SqlConnection(demo)
            conn.Open()
            first = New SqlCommand("SELECT TOP 1 [first] FROM agencyInfo", conn).ExecuteScalar()
            ' an agent who can log in; the first-run setup (first = 1) is past
            ' the password is kept encrypted, as the program keeps it
            Dim add As New SqlCommand(InsurancePro.modGlobal.EncryptionPreQuery() & "INSERT INTO agentInfo (agentName, userID, password_enc, agentActive, adminAccess, bLocked, Deleted, DateCreated, DateModified) VALUES (@n, @u, " & InsurancePro.modGlobal.FieldValueEncryptor("p") & ", 1, 1, 0, 0, GETDATE(), GETDATE()); UPDATE agencyInfo SET [first] = 0;" & InsurancePro.modGlobal.EncryptionPostQuery(), conn)
            add.Parameters.AddWithValue("@n", "Start Test Agent")
            add.Parameters.AddWithValue("@u", "starttest")
            add.Parameters.AddWithValue("@p", "start-pw")
            add.ExecuteNonQuery()
        End Using
        Dim exe As String = New Uri(GetType(InsurancePro.frmMain).Assembly.CodeBase).LocalPath
        Dim domain As AppDomain = AppDomain.CreateDomain("InsurancePro", Nothing, New AppDomainSetup With {.ApplicationBase = Path.GetDirectoryName(exe), .ConfigurationFile = exe & ".config"})
        Try
            Dim driver = DirectCast(domain.CreateInstanceFromAndUnwrap(New Uri(GetType(ProgramDriver).Assembly.CodeBase).LocalPath, GetType(ProgramDriver).FullName), ProgramDriver)
            Dim seen As String = driver.Run(exe, "starttest", "start-pw", 240000)
            Assert.True(seen = "frmDemo, frmLogin, frmMain as Start Test Agent", seen)
        Finally
            ' bounded: a program that did not close is stopped with its domain
            Dim unload As New Thread(Sub()
                                         Try
                                             AppDomain.Unload(domain)
                                         Catch ex As Exception
                                         End Try
                                     End Sub) With {.IsBackground = True}
            unload.Start()
            unload.Join(60000)
            Using conn As New SqlConnection(demo)
                conn.Open()
                Dim undo As New SqlCommand("DELETE FROM agentInfo WHERE userID = @u; UPDATE agencyInfo SET [first] = @f", conn)
                undo.Parameters.AddWithValue("@u", "starttest")
                undo.Parameters.AddWithValue("@f", first)
                undo.ExecuteNonQuery()
            End Using
            If started Then RunScript("stop.sh")
        End Try
    End Sub

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    Private Shared Sub RunScript(name As String)
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "009_IPServices"))
            dir = dir.Parent
        End While
        Dim info As New ProcessStartInfo("bash", """" & Path.Combine(dir.FullName, "009_IPServices", name) & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using p = Process.Start(info)
            Dim errors = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(name & " failed: " & errors)
        End Using
    End Sub
End Class

''' <summary>
''' Runs InsurancePro.exe's Main in the domain it is made in and answers its screens as a user would: "Connect to
''' Demo Database" and Yes on frmDemo, the user ID and password on frmLogin; once frmMain is up with its main menu screen it is
''' closed. Returns the screens seen, or what stood open when the time ran out or an error report showed.
''' </summary>
Public Class ProgramDriver
    Inherits MarshalByRefObject

    Public Function Run(exe As String, userID As String, password As String, timeoutMs As Integer) As String
        Dim seen As New List(Of String)
        Dim failure As String = Nothing
        Dim program As New Thread(Sub()
                                      Try
                                          Dim main = GetType(InsurancePro.frmMain).Assembly.EntryPoint
                                          main.Invoke(Nothing, If(main.GetParameters().Length = 0, Nothing, New Object() {New String() {}}))
                                      Catch ex As Exception
                                          failure = "the program stopped: " & ex.ToString()
                                      End Try
                                  End Sub)
        program.SetApartmentState(ApartmentState.STA)
        program.IsBackground = True
        program.Start()
        Dim watch = Stopwatch.StartNew()
        Dim closing As Boolean = False
        While program.IsAlive AndAlso failure Is Nothing AndAlso watch.ElapsedMilliseconds < timeoutMs
            Thread.Sleep(500)
            Dim forms As Form()
            Try
                forms = Application.OpenForms.Cast(Of Form).ToArray()
            Catch ex As InvalidOperationException
                Continue While
            End Try
            For Each f As Form In forms
                Dim form As Form = f
                Select Case form.GetType().Name
                    Case "frmErrorReport"
                        failure = "error report (see the program's Log folder)"
                        form.BeginInvoke(Sub() form.DialogResult = DialogResult.Yes)
                    Case "MessageBoxForm"
                        ' the demo's "Are you sure ...?" (Yes), and any other message (its first button)
                        form.BeginInvoke(Sub()
                                             Dim buttons = form.Controls.OfType(Of Button)().ToList()
                                             Dim yes = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                             If yes Is Nothing AndAlso buttons.Count > 0 Then
                                                 seen.Add("message: " & String.Join(" ", form.Controls.OfType(Of Control)().Select(Function(c) c.Text)))
                                                 yes = buttons(0)
                                             End If
                                             If yes IsNot Nothing Then yes.PerformClick()
                                         End Sub)
                    Case "frmDemo"
                        If form.Visible AndAlso Not seen.Contains("frmDemo") Then
                            seen.Add("frmDemo")
                            form.BeginInvoke(Sub() DirectCast(form, InsurancePro.frmDemo).btnSample.PerformClick())
                        End If
                    Case "frmLogin"
                        ' typed again until the button takes the click (it takes none before the form shows)
                        If form.Visible AndAlso failure Is Nothing Then
                            If Not seen.Contains("frmLogin") Then seen.Add("frmLogin")
                            form.BeginInvoke(Sub()
                                                 Dim login = DirectCast(form, InsurancePro.frmLogin)
                                                 If login.lblMessage.Text <> "" Then
                                                     failure = "login refused: " & login.lblMessage.Text
                                                 Else
                                                     login.txtUserID.Text = userID
                                                     login.txtPassword.Text = password
                                                     login.btnOK.PerformClick()
                                                 End If
                                             End Sub)
                        End If
                    Case "frmMain"
                        Dim login As Object = form.GetType().Assembly.GetType("InsurancePro.modGlobal").GetField("currentLogin").GetValue(Nothing)
                        If Not closing AndAlso form.Visible AndAlso form.Enabled AndAlso login IsNot Nothing AndAlso forms.Any(Function(m) m.GetType().Name = "frmMainMenu" AndAlso m.Visible) Then
                            seen.Add("frmMain as " & CStr(login.Name))
                            closing = True
                            form.BeginInvoke(Sub() form.Close())
                        End If
                End Select
            Next
        End While
        ' a program still running is left to the domain's unloading (closing its login screen would end the process)
        If program.IsAlive Then
            failure = If(failure, "time ran out") & " with " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & " '" & f.Text & "'"))
        End If
        ' the user settings this run saved go with it
        Try
            Dim userConfig As String = Configuration.ConfigurationManager.OpenExeConfiguration(Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath
            If File.Exists(userConfig) Then Directory.Delete(Path.GetDirectoryName(userConfig), True)
        Catch ex As Exception
        End Try
        Return If(failure IsNot Nothing, failure & " | seen: ", "") & String.Join(", ", seen)
    End Function
End Class

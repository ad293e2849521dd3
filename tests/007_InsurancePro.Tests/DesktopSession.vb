Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports IPCoreLib

''' <summary>
''' The program as its users start it: InsurancePro.exe's own Main (My.Application, MyApplication_Startup, frmMain)
''' run in an application domain of its own (its settings, cache and login are shared state), against 009's
''' services (009_IPServices/start.sh: xsp4, the SQL Server stand-in and the demo account 999999). An agent of the
''' demo agency database IP_IPDemo logs in, and the program is left running on its main screen for the tests of the
''' screens opened from there. A client with an Auto policy is added to the demo database through IPCoreLib's
''' persistence; what the fixture adds is taken out again at the end.
''' </summary>
Public Class DemoDesktop
    Implements IDisposable

    Public Const AgentName As String = "Desktop Test Agent"
    Private ReadOnly _Services As New Services
    Public ReadOnly Demo As String = _Services.SqlConnectionString("IP_IPDemo")
    Public ReadOnly Session As DesktopSession
    Public ReadOnly LastName As String = "Quennell" & Guid.NewGuid().ToString("N").Substring(0, 6)
    Public ReadOnly Client As PolicyHolder
    ''' <summary>The demo agency's (first) location, the agent's and the client's.</summary>
    Public ReadOnly Location As Integer
    Private ReadOnly _First As Object
    Private ReadOnly _Domain As AppDomain

    Public Sub New()
        ' the web pages the program opens (xdg-open) start no browser here
        Environment.SetEnvironmentVariable("BROWSER", "true")
        Using conn As New SqlConnection(Demo)
            conn.Open()
            _First = New SqlCommand("SELECT TOP 1 [first] FROM agencyInfo", conn).ExecuteScalar()
            Location = CInt(New SqlCommand("SELECT TOP 1 agencyID FROM agencyInfo WHERE Deleted = 0 ORDER BY agencyID", conn).ExecuteScalar())
            ' an agent of the location who can log in and set up the agency, the password kept encrypted as the program keeps it; the first-run setup (first = 1) is past
            Dim add As New SqlCommand(InsurancePro.modGlobal.EncryptionPreQuery() & "INSERT INTO agentInfo (agentName, userID, password_enc, agencyID, agentActive, adminAccess, accessSetupAgency, bLocked, Deleted, DateCreated, DateModified) VALUES (@n, 'desktoptest', " & InsurancePro.modGlobal.FieldValueEncryptor("p") & ", @a, 1, 1, 1, 0, 0, GETDATE(), GETDATE()); INSERT INTO AgentLocations (AgentId, LocationId, Deleted) VALUES (SCOPE_IDENTITY(), @a, 0); UPDATE agencyInfo SET [first] = 0;" & InsurancePro.modGlobal.EncryptionPostQuery(), conn)
            add.Parameters.AddWithValue("@n", AgentName)
            add.Parameters.AddWithValue("@a", Location)
            add.Parameters.AddWithValue("@p", "desktop-pw")
            add.ExecuteNonQuery()
        End Using
        Environment.SetEnvironmentVariable("IP_SQLSERVER", "Data Source=127.0.0.1," & _Services.SqlPort & ";User ID=iptest;Password=pw;")
        Client = New PolicyHolder(-1, "Auto")
        Client.Insured.FirstName = "Rita"
        Client.Insured.LastName = LastName
        Client.ApplicantName = LastName & ", Rita"
        Client.PolicyNumber = "QN-" & LastName.Substring(8)
        Client.Policy.QuoteStatus = "Active"
        Client.Policy.EffectiveDate = #4/1/2026#
        Client.AgencyLinkID = Location
        Call New ObjectSqlDbPersistence(Client, New IPSystem With {.DatabaseServer = "IPA1", .DatabaseName = "IP_IPDemo"}).SaveObject()

        ' where the test run keeps the program (Location may be a shadow copy of the assembly alone)
        Dim exe As String = New Uri(GetType(InsurancePro.frmMain).Assembly.CodeBase).LocalPath
        _Domain = AppDomain.CreateDomain("InsurancePro", Nothing, New AppDomainSetup With {.ApplicationBase = Path.GetDirectoryName(exe), .ConfigurationFile = exe & ".config"})
        Session = DirectCast(_Domain.CreateInstanceFromAndUnwrap(New Uri(GetType(DesktopSession).Assembly.CodeBase).LocalPath, GetType(DesktopSession).FullName), DesktopSession)
        Try
            Session.Start("desktoptest", "desktop-pw", 240000)
        Catch
            ' a fixture that fails is not disposed by the test run
            Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Session.Close()
        Catch ex As Exception
        End Try
        ' bounded: a program that did not close is stopped with its domain
        Dim unload As New Thread(Sub()
                                     Try
                                         AppDomain.Unload(_Domain)
                                     Catch ex As Exception
                                     End Try
                                 End Sub) With {.IsBackground = True}
        unload.Start()
        unload.Join(60000)
        Using conn As New SqlConnection(Demo)
            conn.Open()
            Dim undo As New SqlCommand("DELETE FROM AgentLocations WHERE AgentId IN (SELECT agentID FROM agentInfo WHERE userID = 'desktoptest'); DELETE FROM agentInfo WHERE userID = 'desktoptest'; UPDATE agencyInfo SET [first] = @f; DELETE FROM tblSupplementals WHERE OwnerID = @c; DELETE FROM clientInfo WHERE clientID = @c", conn)
            undo.Parameters.AddWithValue("@f", _First)
            undo.Parameters.AddWithValue("@c", Client.RecordID)
            undo.ExecuteNonQuery()
        End Using
        _Services.Dispose()
    End Sub
End Class

<CollectionDefinition("desktop")>
Public Class DemoDesktopCollection
    Implements ICollectionFixture(Of DemoDesktop)
End Class

''' <summary>
''' Runs InsurancePro.exe's Main in the domain it is made in and answers its dialogs as a user would: "Connect to
''' Demo Database" and Yes on frmDemo, the user ID and password on frmLogin, Yes (or the first button) on a message,
''' the description asked for by frmInput. The screens are worked on frmMain's thread while the dialogs they open
''' are answered from a thread of its own.
''' </summary>
Public Class DesktopSession
    Inherits MarshalByRefObject

    Public Const FormDescription As String = "SR-22 for the court"
    Private ReadOnly _Screens As New List(Of String)
    Private ReadOnly _Messages As New List(Of String)
    Private ReadOnly _Answered As New HashSet(Of Form)
    Private _Main As Form
    Private _Program As Thread
    Private _Failure As String

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Sub Start(userID As String, password As String, timeoutMs As Integer)
        _Program = New Thread(Sub()
                                  Try
                                      Dim main = GetType(InsurancePro.frmMain).Assembly.EntryPoint
                                      main.Invoke(Nothing, If(main.GetParameters().Length = 0, Nothing, New Object() {New String() {}}))
                                  Catch ex As Exception
                                      _Failure = "the program stopped: " & ex.ToString()
                                  End Try
                              End Sub) With {.IsBackground = True}
        _Program.SetApartmentState(ApartmentState.STA)
        _Program.Start()
        Dim watcher As New Thread(Sub() Answer(userID, password)) With {.IsBackground = True}
        watcher.Start()
        Dim watch = Stopwatch.StartNew()
        While _Main Is Nothing AndAlso _Failure Is Nothing AndAlso _Program.IsAlive AndAlso watch.ElapsedMilliseconds < timeoutMs
            Thread.Sleep(300)
        End While
        If _Main Is Nothing Then Throw New InvalidOperationException(If(_Failure, "frmMain did not come up") & "; open: " & OpenForms() & " | " & Seen)
    End Sub

    ''' <summary>The screens answered in turn, and frmMain with the agent logged in.</summary>
    Public ReadOnly Property Screens As String
        Get
            Return String.Join(", ", _Screens)
        End Get
    End Property

    ''' <summary>The screens and the messages shown so far, and a failure seen.</summary>
    Public ReadOnly Property Seen As String
        Get
            Return Screens & " | messages: " & String.Join("; ", _Messages) & If(_Failure Is Nothing, "", " | " & _Failure)
        End Get
    End Property

    Private Shared Function OpenForms() As String
        Try
            Return String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType().Name & " '" & f.Text & "'"))
        Catch ex As InvalidOperationException
            Return "?"
        End Try
    End Function

    Private Sub Answer(userID As String, password As String)
        While _Program.IsAlive
            Thread.Sleep(300)
            Dim forms As Form()
            Try
                forms = Application.OpenForms.Cast(Of Form).ToArray()
            Catch ex As InvalidOperationException
                Continue While
            End Try
            For Each f As Form In forms
                Dim form As Form = f
                If Not form.Visible OrElse _Answered.Contains(form) Then Continue For
                Select Case form.GetType().Name
                    Case "frmErrorReport"
                        _Answered.Add(form)
                        _Failure = "error report (see the program's Log folder)"
                        form.BeginInvoke(Sub() form.Close())
                    Case "MessageBoxForm"
                        _Answered.Add(form)
                        form.BeginInvoke(Sub()
                                             Dim buttons = form.Controls.OfType(Of Button)().ToList()
                                             Dim yes = buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                             Dim text = form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                             _Messages.Add("'" & form.Text & "': " & If(text Is Nothing, "", CStr(text.GetValue(form))))
                                             If yes Is Nothing AndAlso buttons.Count > 0 Then yes = buttons(0)
                                             If yes IsNot Nothing Then yes.PerformClick()
                                         End Sub)
                    Case "frmDemo"
                        _Answered.Add(form)
                        _Screens.Add("frmDemo")
                        form.BeginInvoke(Sub() DirectCast(form, InsurancePro.frmDemo).btnSample.PerformClick())
                    Case "frmLogin"
                        _Answered.Add(form)
                        _Screens.Add("frmLogin")
                        form.BeginInvoke(Sub()
                                             Dim login = DirectCast(form, InsurancePro.frmLogin)
                                             login.txtUserID.Text = userID
                                             login.txtPassword.Text = password
                                             login.btnOK.PerformClick()
                                         End Sub)
                    Case "frmInput"
                        _Answered.Add(form)
                        form.BeginInvoke(Sub()
                                             Dim input = DirectCast(form, InsurancePro.frmInput)
                                             input.txtEntry.Text = FormDescription
                                             input.btnOK.PerformClick()
                                         End Sub)
                    Case "frmMain"
                        ' up once the login is made and the main menu screen shows
                        Dim login = InsurancePro.modGlobal.currentLogin
                        If _Main Is Nothing AndAlso form.Enabled AndAlso login IsNot Nothing AndAlso forms.Any(Function(m) m.GetType().Name = "frmMainMenu" AndAlso m.Visible) Then
                            _Screens.Add("frmMain as " & login.Name)
                            _Main = form
                        End If
                End Select
            Next
        End While
    End Sub

    Private Function OnScreen(Of T)(work As Func(Of T)) As T
        Return DirectCast(_Main.Invoke(work), T)
    End Function

    ''' <summary>
    ''' A handler of frmMain's menus clicked; gives back the screen it opened ("name 'title'"), or the message or
    ''' error report seen, once the screen shows. The screen is closed again.
    ''' </summary>
    Public Function OpenFromMenu(handler As String) As String
        Dim before = OnScreen(Function() Application.OpenForms.Cast(Of Form).ToList())
        Dim messages As Integer = _Messages.Count
        _Failure = Nothing
        _Main.BeginInvoke(Sub() _Main.GetType().GetMethod(handler).Invoke(_Main, {_Main, EventArgs.Empty}))
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < 60000
            Thread.Sleep(300)
            If _Failure IsNot Nothing Then Return _Failure
            If _Messages.Count > messages Then Return "message " & _Messages(messages)
            Dim opened = OnScreen(Function() Application.OpenForms.Cast(Of Form).Where(Function(f) Not before.Contains(f) AndAlso f.Visible).ToList())
            If opened.Count > 0 Then
                Return OnScreen(Function()
                                    Dim screen As String = opened(0).GetType().Name & " '" & opened(0).Text & "'"
                                    For Each f In opened
                                        f.Close()
                                    Next
                                    Return screen
                                End Function)
            End If
        End While
        Return "nothing opened"
    End Function

    ''' <summary>
    ''' Find Client, as opened from the main screen: the name typed, Search clicked; each row found as
    ''' "name|policy number|client ID". The first row is then selected and opened with Select; last comes the
    ''' title of the client screen that shows.
    ''' </summary>
    Public Function FindClients(name As String) As String()
        Return OnScreen(Function()
                            Dim find As New InsurancePro.frmFindClient
                            find.Show()
                            find.txtClientName.Text = name
                            find.btnSearch.PerformClick()
                            Dim rows = find.lvFind.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(2).Text & "|" & i.SubItems(6).Text & "|" & CStr(i.Tag)).ToList()
                            If rows.Count > 0 Then
                                find.lvFind.Items(0).Selected = True
                                find.btnSelect.PerformClick()
                                Dim client = Application.OpenForms.OfType(Of InsurancePro.frmClientInfo)().FirstOrDefault()
                                rows.Add(If(client Is Nothing, "no client screen", client.Text))
                                If client IsNot Nothing Then client.Close()
                            End If
                            find.Close()
                            Return rows.ToArray()
                        End Function)
    End Function

    ''' <summary>
    ''' A new SR-22 for the client: opened, the text typed into box number index, closed with Yes to "save this
    ''' form?" (the description is asked for and given). Gives back the saved form's ID.
    ''' </summary>
    Public Function FillAndSaveSR22(clientID As Integer, index As Short, text As String) As Integer
        Return OnScreen(Function()
                            Dim page = DirectCast(InsurancePro.CreateMultiPageForm("ACORD SR-22", 0, clientID, True).Pages(1), InsurancePro.frmSR22)
                            page.Show()
                            page.TextBox(index).Text = text
                            page.Close()
                            Return page.FormID
                        End Function)
    End Function

    ''' <summary>The saved SR-22 opened again, as the client's saved forms open it; the text of box number index.</summary>
    Public Function OpenSavedSR22(formID As Integer, clientID As Integer, index As Short) As String
        Return OnScreen(Function()
                            Dim page = DirectCast(InsurancePro.CreateMultiPageForm("ACORD SR-22", formID, clientID, False).Pages(1), InsurancePro.frmSR22)
                            page.Show()
                            Dim text As String = page.TextBox(index).Text
                            page.ClosingForm = True
                            page.Close()
                            Return text
                        End Function)
    End Function

    ''' <summary>frmMain closed; the user settings this run saved go with it.</summary>
    Public Sub Close()
        If _Main IsNot Nothing Then _Main.BeginInvoke(Sub() _Main.Close())
        _Program.Join(30000)
        Try
            Dim userConfig As String = Configuration.ConfigurationManager.OpenExeConfiguration(Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath
            If File.Exists(userConfig) Then Directory.Delete(Path.GetDirectoryName(userConfig), True)
        Catch ex As Exception
        End Try
    End Sub
End Class

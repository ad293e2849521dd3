''' <summary>
''' Dialog that shows a feature message, can open a link to the feature, and can let the user stop
''' it from showing again through a Boolean user setting. Each constructor calls InitializeComponent
''' before assigning the properties, because DisplayText and SettingName write to controls. Setting
''' SettingName shows the checkbox and loads it from the setting. Show me returns Yes and opens the
''' link, if there is one. Not right now returns No.
''' </summary>
Public Class frmFeatureInfo

    Public Sub New(ByVal DisplayText As String, ByVal FeatureURL As Uri, ByVal SettingName As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DisplayText = DisplayText
        Me.FeatureURL = FeatureURL
        Me.SettingName = SettingName

    End Sub

    Public Sub New(ByVal DisplayText As String, ByVal SettingName As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DisplayText = DisplayText
        Me.FeatureURL = Nothing
        Me.SettingName = SettingName

    End Sub

    Public Sub New(ByVal DisplayText As String, ByVal FeatureURL As Uri)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DisplayText = DisplayText
        Me.FeatureURL = FeatureURL
        ' An empty SettingName hides the checkbox, so nothing is written to settings.
        Me.SettingName = String.Empty

    End Sub

    Public Property DisplayText() As String
        Get
            Return lblDisplayText.Text
        End Get
        Set(ByVal value As String)
            lblDisplayText.Text = value
        End Set
    End Property

    Dim _FeatureURL As System.Uri = Nothing
    Public Property FeatureURL() As System.Uri
        Get
            Return _FeatureURL
        End Get
        Set(ByVal value As System.Uri)
            _FeatureURL = value
        End Set
    End Property

    Dim _SettingName As String = String.Empty
    Public Property SettingName() As String
        Get
            Return _SettingName
        End Get
        Set(ByVal value As String)
            _SettingName = value
            If _SettingName.Length > 0 Then
                chkDontShowAgain.Visible = True
                ' The setting holds "show" and the checkbox holds "don't show", so each is the
                ' inverse of the other. Assigning Checked here can raise CheckedChanged, which
                ' writes the same value back and saves it.
                chkDontShowAgain.Checked = Not (My.Settings.Item(_SettingName))
            Else
                chkDontShowAgain.Visible = False
            End If

        End Set
    End Property

    Dim _UseDefaultBrowser As Boolean = True
    Public Property UseDefaultBrowser() As Boolean
        Get
            Return _UseDefaultBrowser
        End Get
        Set(ByVal value As Boolean)
            _UseDefaultBrowser = value
        End Set
    End Property

    Private Sub btnShowMe_Click(sender As System.Object, e As System.EventArgs) Handles btnShowMe.Click

        ' With no URL, Show me only closes the dialog with Yes.
        If (Not FeatureURL Is Nothing) Then
            If UseDefaultBrowser Then
                OpenWebPage(FeatureURL.OriginalString)
            Else
                Dim objForm As New frmWebBrowser(FeatureURL.OriginalString)
                objForm.chkShowOnStartup.Visible = False
                ' Show is non-modal, so this dialog can close while the browser form stays open.
                objForm.Show()
            End If
        End If

        DialogResult = System.Windows.Forms.DialogResult.Yes
        Close()

    End Sub

    Private Sub btnNotRightNow_Click(sender As System.Object, e As System.EventArgs) Handles btnNotRightNow.Click

        DialogResult = System.Windows.Forms.DialogResult.No
        Close()

    End Sub

    Private Sub chkDontShowAgain_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDontShowAgain.CheckedChanged

        If SettingName.Length > 0 Then
            ' When the box is checked, the setting becomes False. Saving right away keeps the
            ' choice whichever button closes the dialog.
            My.Settings.Item(SettingName) = Not chkDontShowAgain.Checked
            My.Settings.Save()
        End If

    End Sub

End Class

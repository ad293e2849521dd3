Option Strict Off
Option Explicit On

''' <summary>
''' Agency information (Agency Settings ▸ Agency Information, the configuration's Locations): name,
''' address, phones and logo of each office of the agency (agencyInfo rows not deleted), and whether
''' a login is required there (logonRequired; the check-signature screens send users here to set it).
''' </summary>
Friend Class frmAgency

    Private ReadOnly _Columns() As String = {"agencyName", "agencyAddressLine1", "agencyAddressLine2", "agencyAddressCity", "agencyAddressState", "agencyAddressZip", "agencyPhone1", "agencyPhone2", "agencyFax", "logo", "logonRequired"}
    Private _Data As DataTable

    Private Sub frmAgency_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            _Data = FormData.LoadTable("SELECT agencyID, agencyName, agencyAddressLine1, agencyAddressLine2, agencyAddressCity, agencyAddressState, agencyAddressZip, agencyPhone1, agencyPhone2, agencyFax, logo, logonRequired FROM agencyInfo WITH (NOLOCK) WHERE Deleted = 0")
            FormData.Bind(dgv, _Data)
            dgv.Columns("agencyID").Visible = False
            ' offices are opened and closed with the agency locations, not here
            dgv.AllowUserToAddRows = False
            dgv.AllowUserToDeleteRows = False
            dgv.Columns("logonRequired").HeaderText = "Login Required"
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to load", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If _Data Is Nothing Then Exit Sub
        dgv.EndEdit()
        Try
            FormData.SaveTable(_Data, "agencyInfo", "agencyID", _Columns)
            AfterSave()
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MessageBox.Show(ex.Message, "Unable to save", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The offices are cached (location lists, the current location's name).
    ''' </summary>
    Private Sub AfterSave()
        Try
            gCache.RefreshAgencyLocationsCache(True)
        Catch ex As Exception
            Logging.Log(ex.ToString)
        End Try
    End Sub

End Class

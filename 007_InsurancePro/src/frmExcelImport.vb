' On load, hosts an Excel import control that fills the form, giving it the server connection
' string and a map from each non-deleted agency location's first address line to its record ID.
Imports Telerik.WinControls
Imports ExcelImport
Imports InsurancePro.Setup

Public Class frmExcelImport
    Private _UcExcelImport As ExcelImport.ucExcelImport
    Private Sub frmExcelImport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dict As New Dictionary(Of String, Integer)
        For Each loc As AgencyLocation In gCache.AgencyLocations.Where(Function(x) Not x.Deleted).OrderBy(Function(p) p.AddressLine1)
            ' Add throws if two listed locations share the same AddressLine1, so the form's load
            ' fails on duplicate address lines.
            dict.Add(loc.AddressLine1, loc.RecordID)
        Next
        Me._UcExcelImport = New ucExcelImport(dict)
        Me._UcExcelImport.IPConnectionString = ServerConfig.ConnectionString
        Me.Controls.Add(Me._UcExcelImport)
        Me._UcExcelImport.Visible = True
        Me._UcExcelImport.Dock = DockStyle.Fill
    End Sub
End Class

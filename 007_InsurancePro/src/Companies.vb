Imports System.Data.SqlClient
Imports PRISATRO.Utilities
Imports InsurancePro.Setup

<Serializable()> _
Public Class Companies
    Implements System.Collections.Generic.IEnumerable(Of Company)

    Private _Items As List(Of Company)
    Private _Dictionary As Dictionary(Of Integer, Company)

    Public ReadOnly Property Items() As List(Of Company)
        Get
            Return _Items
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing when the index is past the end. A negative index still throws from the
    ''' list.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal i As Integer) As Company
        Get
            If Not _Items Is Nothing Then
                If i < _Items.Count Then Return _Items.Item(i)
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The name match ignores case and includes deleted companies. A Nothing name throws.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Name As String) As Company
        Get
            Dim ret As Company = Nothing
            For Each company As Company In _Items
                If company.coName.ToUpper = Name.ToUpper Then
                    Return company
                End If
            Next
            Return Nothing
        End Get
    End Property

    Public Sub New(ByVal dt As System.Data.DataTable)
        Dim temp As Company = Nothing
        _Items = New List(Of Company)
        _Dictionary = New Dictionary(Of Integer, Company)
        Dim r As DataTableReader = dt.CreateDataReader()
        While r.Read()
            temp = CompanySQLDBPersistence.LoadFromIDataReader(r)
            _Items.Add(temp)
            ' A duplicate companyID in the table throws from Dictionary.Add, leaving the
            ' collection partly filled.
            _Dictionary.Add(temp.companyID, temp)
        End While
    End Sub

    Public Sub New()
        _Items = New List(Of Company)
        _Dictionary = New Dictionary(Of Integer, Company)
    End Sub

#Region " IEnumerable "

    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of Company) Implements System.Collections.Generic.IEnumerable(Of Company).GetEnumerator
        Return _Items.GetEnumerator
    End Function

    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _Items.GetEnumerator
    End Function

#End Region

    Public Sub Add(ByVal co As Company)
        _Items.Add(co)
        ' Adding a company whose companyID is already present throws, but only after it has
        ' been appended to Items, so the list and dictionary no longer match.
        _Dictionary.Add(co.companyID, co)
    End Sub

    ''' <summary>
    ''' An ID not in the dictionary returns Nothing instead of throwing.
    ''' </summary>
    Public Function GetCompany(ByVal RecordID As Integer) As Company
        Try
            Return _Dictionary.Item(RecordID)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Unlike the string indexer, the match here is case-sensitive and skips deleted companies.
    ''' </summary>
    Public Function GetComanyByName(name As String) As Company
        Try
            For Each c As Company In Me._Items
                If c.coName = name AndAlso c.Deleted = False Then Return c
            Next
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Sub FillComboBox(ByVal ctrl As System.Windows.Forms.ComboBox, ByVal SelectedItem As Company)
        ctrl.Items.Clear()
        ' Only companies not marked deleted are offered for a new choice.
        For Each co As Company In _Items.Where(Function(c) c.Deleted = False)
            ctrl.Items.Add(co)
        Next

        If SelectedItem IsNot Nothing Then
            ' A deleted company that is the current selection is still added, so an existing
            ' record keeps showing its company.
            If Not ctrl.Items.Contains(SelectedItem) Then
                ctrl.Items.Add(SelectedItem)
            End If

            ctrl.SelectedItem = SelectedItem
        End If
    End Sub

End Class

<Serializable> _
Public Class AgencyLocations
    Implements IEnumerable(Of AgencyLocation)

#Region " Declarations "

    Private _DictionaryItems As New Dictionary(Of Integer, AgencyLocation)
    Private _ListItems As New List(Of AgencyLocation)
#End Region


#Region " Properties "

    Default Public ReadOnly Property Locations(ByVal ID As Integer) As AgencyLocation
        Get
            Try
                ' An unknown ID returns Nothing rather than throwing.
                Return _DictionaryItems(ID)
            Catch ex As Exception
                Return Nothing
            End Try

        End Get
    End Property

    Public ReadOnly Property Items As List(Of AgencyLocation)
        Get
            Return _ListItems
        End Get
    End Property

#End Region


#Region " Constructors "
    Public Sub New(ByVal dt As DataTable)
        ' fill the dictionary
        Dim al As AgencyLocation

        For Each row As DataRow In dt.Rows
            al = New AgencyLocation(row)
            ' IDs must be unique, and a duplicate ID throws and stops the load.
            _DictionaryItems.Add(al.ID, al)
            _ListItems.Add(al)
        Next

    End Sub


    Public Sub New()
        _ListItems = New List(Of AgencyLocation)
        _DictionaryItems = New Dictionary(Of Integer, AgencyLocation)

    End Sub

#End Region

#Region " Enumerator definitions "

    ''' <summary>
    ''' Enumerates the dictionary values, so the order may differ from Items, which keeps insertion
    ''' order.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of AgencyLocation) Implements System.Collections.Generic.IEnumerable(Of AgencyLocation).GetEnumerator
        Return _DictionaryItems.Values.GetEnumerator 'note - DictionaryItems.IEnumerator does not return what we want
    End Function
    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _DictionaryItems.Values.GetEnumerator
    End Function

#End Region

    Public Sub Clear()
        _DictionaryItems.Clear()
        _ListItems.Clear()
    End Sub

    Public Sub Add(ByVal location As AgencyLocation)
        _ListItems.Add(location)
        _DictionaryItems.Add(location.ID, location)
    End Sub

    ''' <summary>
    ''' ctrl is late-bound, so any control with Items and SelectedItem works, such as a ComboBox or
    ''' ListBox.
    ''' </summary>
    Public Sub FillComboBox(ByVal ctrl As Object, ByVal SelectedItem As AgencyLocation, ByVal LimitToCurrentLocation As Boolean)
        Try
            ctrl.Items.Clear()
            If LimitToCurrentLocation Then
                ctrl.Items.Add(SelectedItem)
            Else
                If UserOptions.DisplayAgencyName = False Then
                    ' Deleted offices are left out, and the list is sorted by address unless the
                    ' user chose to show office names.
                    For Each al As AgencyLocation In (From l In Me._ListItems Where l.Deleted = False Order By l.AddressLine1)
                        ctrl.Items.Add(al)
                    Next
                Else
                    For Each al As AgencyLocation In (From l In Me._ListItems Where l.Deleted = False Order By l.Name)
                        ctrl.Items.Add(al)
                    Next
                End If

            End If

            ' The current office is added even if it is deleted or absent from the list, so the
            ' existing value still shows.
            If SelectedItem IsNot Nothing Then
                If Not ctrl.Items.Contains(SelectedItem) Then
                    ctrl.Items.Add(SelectedItem)
                End If
                ctrl.SelectedItem = SelectedItem
            End If

        Catch ex As Exception
            ' Errors are logged, not rethrown, so the control may be left partly filled.
            Logging.Log(String.Format("Failed to fill list or combo box. {0} Stack:{1}", ex.Message, ex.StackTrace.ToString))

        End Try
    End Sub
    Public Sub FillComboBox(ByVal ctrl As Object, ByVal AssignedLocations As List(Of AgencyLocation))
        Try
            ctrl.Items.Clear()
            For Each al As AgencyLocation In (From l In AssignedLocations Where l.Deleted = False Order By l.AddressLine1)
                ctrl.Items.Add(al)
            Next
            ' With no active assigned locations this throws and is only logged.
            ctrl.Selectedindex = 0
        Catch ex As Exception
            Logging.Log(String.Format("Failed to fill list or combo box. {0} Stack:{1}", ex.Message, ex.StackTrace.ToString))

        End Try
    End Sub
End Class

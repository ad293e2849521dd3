Imports System.Runtime.CompilerServices

''' <summary>
''' The list-filling part of AgencyLocations, which moved to IPCoreLib; it stays here because it
''' reads the desktop's user options and log.
''' </summary>
Public Module AgencyLocationsFill

    ''' <summary>
    ''' ctrl is late-bound, so any control with Items and SelectedItem works, such as a ComboBox or
    ''' ListBox.
    ''' </summary>
    <Extension()> Public Sub FillComboBox(ByVal locations As AgencyLocations, ByVal ctrl As Object, ByVal SelectedItem As AgencyLocation, ByVal LimitToCurrentLocation As Boolean)
        Try
            ctrl.Items.Clear()
            If LimitToCurrentLocation Then
                ctrl.Items.Add(SelectedItem)
            Else
                If UserOptions.DisplayAgencyName = False Then
                    ' Deleted offices are left out, and the list is sorted by address unless the
                    ' user chose to show office names.
                    For Each al As AgencyLocation In (From l In locations.Items Where l.Deleted = False Order By l.AddressLine1)
                        ctrl.Items.Add(al)
                    Next
                Else
                    For Each al As AgencyLocation In (From l In locations.Items Where l.Deleted = False Order By l.Name)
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
    <Extension()> Public Sub FillComboBox(ByVal locations As AgencyLocations, ByVal ctrl As Object, ByVal AssignedLocations As List(Of AgencyLocation))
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
End Module

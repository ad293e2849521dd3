''' <summary>
''' Sets up the scan-setup form. On load it probes for TWAIN and WIA scanners, then binds control
''' Enabled states to radio-button choices. Switching the driver radios either re-probes or stops
''' the TWAIN device, and choosing a color mode moves the resolution slider.
''' </summary>
Friend Class frmScanSetup

    Private Sub frmScanSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckDeviceAvailability()

        ' Each binding makes a control's Enabled follow a radio's Checked as the user toggles it.
        pnlOptions.DataBindings.Add(New Binding("Enabled", rbUseIPDriver, "Checked"))
        grpTray.DataBindings.Add(New Binding("Enabled", rbUsingTWAIN, "Checked"))
        rbBlackWhite.DataBindings.Add(New Binding("Enabled", rbUsingTWAIN, "Checked"))
        rbGrayScale.DataBindings.Add(New Binding("Enabled", rbUsingTWAIN, "Checked"))
        rbColor.DataBindings.Add(New Binding("Enabled", rbUsingTWAIN, "Checked"))
        chkUsingDuplexer.DataBindings.Add(New Binding("Enabled", rbUsingADF, "Checked"))
        chkHasMultiplePages.DataBindings.Add(New Binding("Enabled", rbUsingFlatbed, "Checked"))
    End Sub

    Private Sub DriverSettings_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUseMfgDriver.CheckedChanged, rbUseIPDriver.CheckedChanged
        If rbUseIPDriver.Checked Then
            CheckDeviceAvailability()
        Else
            ' Stops the TWAIN device that CheckDeviceAvailability started.
            Global.Scanning.TWAIN.VSTwain1.StopDevice()
        End If
    End Sub

    Private Sub ColorSettings_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBlackWhite.CheckedChanged, rbGrayScale.CheckedChanged, rbColor.CheckedChanged
        ' Slider positions are black-white 2, grayscale 0, color 1.
        If rbBlackWhite.Checked Then
            trkResolution.Value = 2
        ElseIf rbGrayScale.Checked Then
            trkResolution.Value = 0
        ElseIf rbColor.Checked Then
            trkResolution.Value = 1
        End If
    End Sub

    Private Sub CheckDeviceAvailability()
        Global.Scanning.TWAIN.VSTwain1.StartDevice()

        Dim bScannerIsAttached As Boolean = False
        ' A probe exception counts as not attached, so that choice is disabled rather than load
        ' failing.
        Try
            bScannerIsAttached = Global.Scanning.TWAIN.ScannerIsAttached()
        Catch ex As Exception
            bScannerIsAttached = False
        End Try

        Dim bWIAScannerIsAttached As Boolean = False
        Try
            bWIAScannerIsAttached = WIA.ScannerIsAttached()
        Catch ex As Exception
            bWIAScannerIsAttached = False
        End Try


        If Utility.InTestingMode OrElse My.Computer.Keyboard.ShiftKeyDown Then
            ' rbColor is only ever shown here, never hidden.
            rbColor.Visible = True
        End If

        If (Not bScannerIsAttached) Then
            rbUsingTWAIN.Enabled = False
            rbUsingWIA.Checked = True
        End If

        ' With neither scanner attached, both radios end disabled and this later block leaves
        ' rbUsingTWAIN checked.
        If (Not bWIAScannerIsAttached) Then
            rbUsingWIA.Enabled = False
            rbUsingTWAIN.Checked = True
        End If

    End Sub

End Class

' Lets a user add, remove, recover and edit the cars on an auto policy, then turns the differences
' between the edited policy and a snapshot taken at construction into endorsement records. The
' constructor clones the policy holder as a baseline, while list selection and data bindings edit
' the live cars in place. Removing a car calls Delete on it instead of taking it out of Cars, so
' car positions stay comparable index by index when OK builds the endorsements. Vehicle makes,
' models and VIN details come from a web service, and each call is retried until it succeeds or
' the user cancels. The ChangingVehicles, LoadingVehicles and FormLoading flags steer the
' re-entrant selection and validation handlers.
Imports System.ComponentModel
Public Class frmVehEndorsement

#Region "Form Variables"
    ''' <summary>
    ''' Set to True just before a rebind is wanted; ChangeVehicleBindings then rebuilds the control
    ''' bindings and resets it to False.
    ''' </summary>
    Private m_bChangingVehicles As Boolean = False
    ''' <summary>
    ''' Stays True until the Load handler finishes, and the Year, Make and Model validation handlers
    ''' return early while it is True.
    ''' </summary>
    Private m_bFormLoading As Boolean = True
    Private m_bIsRenewing As Boolean = False
    Private m_bIsRewriting As Boolean = False
    Private m_bLoadingVehicles As Boolean = False
    Private m_bLoadingVehicleData As Boolean = False
    Private m_bUserClosedForm As Boolean = False

    ''' <summary>
    ''' Baseline returned by Clone in the constructor; CreateEndorsement_VehicleInfo compares each
    ''' live car with the car at the same index here.
    ''' </summary>
    Private m_oOrigPolicyHolder As PolicyHolder = Nothing
    Private EndorsementSaved As Boolean = False
    Private m_oPolicyHolder As PolicyHolder = Nothing

    ''' <summary>
    ''' Filled by CreateEndorsement_VehicleInfo. Only the parameterized constructor creates it, so
    ''' after the parameterless one it stays Nothing until a caller sets Endorsements.
    ''' </summary>
    Private m_lstEndorsements As List(Of Endorsement)

#End Region

#Region "Form Properties"
    Public Property PolicyHolder() As PolicyHolder
        <DebuggerStepThrough()> _
        Get
            Return m_oPolicyHolder
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As PolicyHolder)
            m_oPolicyHolder = value
        End Set
    End Property

    Public ReadOnly Property OrigPolicyHolder() As PolicyHolder
        <DebuggerStepThrough()> _
        Get
            Return m_oOrigPolicyHolder
        End Get
    End Property

    Public Property Endorsements() As List(Of Endorsement)
        <DebuggerStepThrough()> _
        Get
            Return m_lstEndorsements
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As List(Of Endorsement))
            m_lstEndorsements = value
        End Set
    End Property

    Public ReadOnly Property PolicyTypeTitle() As String
        <DebuggerStepThrough()> _
        Get
            ' Example: a PolicyType of " auto " gives "AUTO POLICY".
            PolicyTypeTitle = (PolicyHolder.PolicyType.ToUpper.Trim & " POLICY").ToString
        End Get
    End Property

    Public Property FormLoading() As Boolean
        <DebuggerStepThrough()> _
        Get
            Return m_bFormLoading
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As Boolean)
            m_bFormLoading = value
        End Set
    End Property

    Public ReadOnly Property CanAddVehicles() As Boolean
        <DebuggerStepThrough()> _
        Get
            ' Counts only cars not flagged Deleted and allows adding while fewer than six are
            ' active. For example, five active cars plus two deleted ones still allow an add.
            ' Non-auto policies can never add.
            If TypeOf (PolicyHolder.Policy) Is AUPolicy Then
                Dim iVehicleCount As Integer = 0
                For Each ocar As AUCar In CType(PolicyHolder.Policy, AUPolicy).Cars
                    If Not ocar.Deleted Then
                        iVehicleCount += 1
                    End If
                Next
                Return CType(iVehicleCount < 6, Boolean)
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' True while at least one car on the auto policy is not flagged Deleted.
    ''' </summary>
    Public ReadOnly Property CanRemoveVehicles() As Boolean
        <DebuggerStepThrough()> _
        Get
            If TypeOf (PolicyHolder.Policy) Is AUPolicy Then
                Dim iVehicleCount As Integer = 0
                For Each ocar As AUCar In CType(PolicyHolder.Policy, AUPolicy).Cars
                    If Not ocar.Deleted Then
                        iVehicleCount += 1
                    End If
                Next
                Return CType(iVehicleCount > 0, Boolean)
            Else
                Return False
            End If
        End Get
    End Property

    Private Property ChangingVehicles() As Boolean
        <DebuggerStepThrough()> _
        Get
            Return m_bChangingVehicles
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As Boolean)
            m_bChangingVehicles = value
        End Set
    End Property

    Private Property LoadingVehicles() As Boolean
        <DebuggerStepThrough()> _
        Get
            Return m_bLoadingVehicles
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As Boolean)
            m_bLoadingVehicles = value
        End Set
    End Property

    Private Property LoadingVehicleData() As Boolean
        <DebuggerStepThrough()> _
        Get
            Return m_bLoadingVehicleData
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As Boolean)
            m_bLoadingVehicleData = value
        End Set
    End Property
#End Region

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The form keeps the caller's own object, so edits made through the bindings land directly in
    ''' the caller's policy holder.
    ''' </summary>
    Public Sub New(ByRef ph As PolicyHolder)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        m_oPolicyHolder = ph
        ' Set the Company Link ID of the Policy Holder for when data is transferred to it or retrieved from it
        m_oPolicyHolder.CompanyLinkID = ph.CompanyLinkID

        ' The clone is taken before any editing can happen, so it reflects the policy as it was
        ' handed in.
        m_oOrigPolicyHolder = m_oPolicyHolder.Clone()

        Endorsements = New List(Of Endorsement)

    End Sub

    ''' <summary>
    ''' Sets the button states and fills the list, and disables the edit panel when there are no
    ''' cars. FormLoading is cleared last, so validation raised during setup does not call the web
    ''' service.
    ''' </summary>
    Private Sub frmVehEndorsement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        btnVehAdd.Enabled = CanAddVehicles
        btnVehRemove.Enabled = CanRemoveVehicles

        lstVehicles.DataSource = CType(PolicyHolder.Policy, AUPolicy).VehicleNames
        If lstVehicles.Items.Count < 1 Then
            pnlVehicle.Enabled = False
        End If

        m_bFormLoading = False

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Dim oPolicy As AUPolicy = CType(PolicyHolder.Policy, AUPolicy)
        ' Walks every live index, including cars added beyond the original count. Each index adds
        ' at most one endorsement, and the caller reads the list through Endorsements after the
        ' form closes.
        For index As Integer = 0 To oPolicy.NumOfCars - 1
            CreateEndorsement_VehicleInfo(index)
        Next

        Me.Close()

    End Sub

    ''' <summary>
    ''' Chooses the endorsement by position. Example: the original has 2 cars; live car 1 is deleted
    ''' and a new car sits at index 2. Index 0 is unchanged and adds nothing, index 1 adds "REMOVE
    ''' VEHICLE 2", and index 2 adds "ADD VEHICLE".
    ''' </summary>
    Public Sub CreateEndorsement_VehicleInfo(index As Integer)

        Dim oPolicy As AUPolicy = CType(PolicyHolder.Policy, AUPolicy)
        Dim oOrigPolicy As AUPolicy = CType(OrigPolicyHolder.Policy, AUPolicy)
        ' An index below the original count means a car existed at this position before editing,
        ' which holds only because removal flags cars rather than shrinking Cars.
        If index < oOrigPolicy.NumOfCars Then
            Dim c As AUCar = oPolicy.Cars(index)
            Dim oc As AUCar = oOrigPolicy.Cars(index)
            If c.Deleted Then
                Dim end_Renamed As New Endorsement()
                end_Renamed.Type = "CHANGE REQUEST - " & "REMOVE" & " VEHICLE " & CStr(index + 1)
                ' Records the original values. Each label is padded to 20 characters under a
                ' 62-dash rule.
                end_Renamed.Text = "ORIGINAL VEHICLE INFO" & vbCrLf & "".PadRight(62, "-"c) & vbCrLf & "VIN".PadRight(20) & oc.VIN & vbCrLf & "YEAR".PadRight(20) & CStr(oc.Year) & vbCrLf & "MAKE".PadRight(20) & oc.Make & vbCrLf & "MODEL".PadRight(20) & oc.Model & vbCrLf & "COMP DEDUCTIBLE".PadRight(20) & oc.CompDed & vbCrLf & "COLL DEDUCTIBLE".PadRight(20) & oc.CollDed & vbCrLf & "RENTAL LIMIT".PadRight(20) & oc.RentalLimit & vbCrLf & "TOWING LIMIT".PadRight(20) & oc.TowingLimit & vbCrLf & "CUSTOM EQUIPMENT".PadRight(20) & oc.CustomEquipValue
                ' No premium is computed here; each change request carries 0.
                end_Renamed.PremiumChange = 0.0
                Endorsements.Add(end_Renamed)
            Else
                ' A difference in any of the nine fields produces a MODIFY endorsement. The first
                ' eight are compared together and the group result is negated; custom equipment
                ' value is tested on its own. A car equal in all nine fields adds nothing.
                If (c.VIN = oc.VIN AndAlso c.Year = oc.Year AndAlso c.Make = oc.Make AndAlso c.Model = oc.Model AndAlso c.CompDed = oc.CompDed AndAlso c.CollDed = oc.CollDed AndAlso c.RentalLimit = oc.RentalLimit AndAlso c.TowingLimit = oc.TowingLimit) = False OrElse c.CustomEquipValue <> oc.CustomEquipValue Then
                    Dim end_Renamed As New Endorsement()
                    end_Renamed.Type = "CHANGE REQUEST - " & "MODIFY" & " VEHICLE " & CStr(index + 1)
                    ' Lists the updated values first, then the original values, separated by blank
                    ' lines.
                    end_Renamed.Text = "UPDATED VEHICLE INFO" & vbCrLf & "".PadRight(62, "-"c) & vbCrLf & "VIN".PadRight(20) & c.VIN & vbCrLf & "YEAR".PadRight(20) & CStr(c.Year) & vbCrLf & "MAKE".PadRight(20) & c.Make & vbCrLf & "MODEL".PadRight(20) & c.Model & vbCrLf & "COMP DEDUCTIBLE".PadRight(20) & c.CompDed & vbCrLf & "COLL DEDUCTIBLE".PadRight(20) & c.CollDed & vbCrLf & "RENTAL LIMIT".PadRight(20) & c.RentalLimit & vbCrLf & "TOWING LIMIT".PadRight(20) & c.TowingLimit & vbCrLf & "CUSTOM EQUIPMENT".PadRight(20) & c.CustomEquipValue & vbCrLf & vbCrLf & vbCrLf & "ORIGINAL VEHICLE INFO" & vbCrLf & "".PadRight(62, "-"c) & vbCrLf & "VIN".PadRight(20) & oc.VIN & vbCrLf & "YEAR".PadRight(20) & CStr(oc.Year) & vbCrLf & "MAKE".PadRight(20) & oc.Make & vbCrLf & "MODEL".PadRight(20) & oc.Model & vbCrLf & "COMP DEDUCTIBLE".PadRight(20) & oc.CompDed & vbCrLf & "COLL DEDUCTIBLE".PadRight(20) & oc.CollDed & vbCrLf & "RENTAL LIMIT".PadRight(20) & oc.RentalLimit & vbCrLf & "TOWING LIMIT".PadRight(20) & oc.TowingLimit & vbCrLf & "CUSTOM EQUIPMENT".PadRight(20) & oc.CustomEquipValue
                    end_Renamed.PremiumChange = 0.0
                    Endorsements.Add(end_Renamed)
                End If
            End If
        Else
            ' Past the original count, so the car was added in this session. A car added and then
            ' deleted again produces no endorsement.
            Dim c As AUCar = oPolicy.Cars(index)
            If Not c.Deleted Then
                Dim end_Renamed As New Endorsement()
                end_Renamed.Type = "CHANGE REQUEST - " & "ADD" & " VEHICLE"
                end_Renamed.Text = "VEHICLE INFO" & vbCrLf & "".PadRight(62, "-"c) & vbCrLf & "VIN".PadRight(20) & c.VIN & vbCrLf & "YEAR".PadRight(20) & CStr(c.Year) & vbCrLf & "MAKE".PadRight(20) & c.Make & vbCrLf & "MODEL".PadRight(20) & c.Model & vbCrLf & "COMP DEDUCTIBLE".PadRight(20) & c.CompDed & vbCrLf & "COLL DEDUCTIBLE".PadRight(20) & c.CollDed & vbCrLf & "RENTAL LIMIT".PadRight(20) & c.RentalLimit & vbCrLf & "TOWING LIMIT".PadRight(20) & c.TowingLimit & vbCrLf & "CUSTOM EQUIPMENT".PadRight(20) & c.CustomEquipValue
                end_Renamed.PremiumChange = 0.0
                Endorsements.Add(end_Renamed)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Has two modes. With ChangingVehicles set, it rebinds every edit control to the selected car.
    ''' Otherwise it reloads the list's DataSource and sets ChangingVehicles. It then either
    ''' recurses directly or reselects the old index, which raises SelectedIndexChanged and
    ''' re-enters here in rebind mode.
    ''' </summary>
    Private Sub ChangeVehicleBindings()
        MainToolTip.SetToolTip(lstVehicles, CStr(lstVehicles.SelectedItem))

        ' Counts deleted cars too, so the panel stays enabled while Cars holds any entry.
        pnlVehicle.Enabled = CType(PolicyHolder.Policy, AUPolicy).NumOfCars > 0

        If ChangingVehicles Then
            ' If the user is changing the vehicle chosen in the list then 
            ' clear away the old databindings
            txtVIN.DataBindings.Clear()
            txtYear.DataBindings.Clear()
            cboMake.DataBindings.Clear()
            cboModel.DataBindings.Clear()
            cboComp.DataBindings.Clear()
            cboCollision.DataBindings.Clear()
            cboRental.DataBindings.Clear()
            cboTowing.DataBindings.Clear()
            txtCustomEquip.DataBindings.Clear()

            ' Define a new Vehicle Instance by just grabbing the one currently
            ' selected in the Vehicle List.
            Dim v As AUCar = CType(PolicyHolder.Policy, AUPolicy).Cars.Item(lstVehicles.SelectedIndex)

            ' Define new simple binding to the Text Boxes and Combo Boxes.
            txtVIN.DataBindings.Add(New Binding("Text", v, "VIN", False, DataSourceUpdateMode.OnPropertyChanged, String.Empty))
            ' A null year shows as two years before the current local year, and the value is
            ' displayed with the "D" integer format.
            txtYear.DataBindings.Add(New Binding("Text", v, "Year", True, DataSourceUpdateMode.OnPropertyChanged, LocalTime().Date.Year - 2, "D"))
            cboMake.DataBindings.Add(New Binding("Text", v, "Make", False, DataSourceUpdateMode.OnPropertyChanged))
            cboModel.DataBindings.Add(New Binding("Text", v, "Model", False, DataSourceUpdateMode.OnPropertyChanged))
            ' Deductibles and limits write back to the car only on validation, when focus leaves
            ' the control. VIN, Year, Make and Model write back on every property change.
            cboComp.DataBindings.Add(New Binding("Text", v, "CompDed", False, DataSourceUpdateMode.OnValidation))
            cboCollision.DataBindings.Add(New Binding("Text", v, "CollDed", False, DataSourceUpdateMode.OnValidation))
            cboRental.DataBindings.Add(New Binding("Text", v, "RentalLimit", False, DataSourceUpdateMode.OnValidation))
            cboTowing.DataBindings.Add(New Binding("Text", v, "TowingLimit", False, DataSourceUpdateMode.OnValidation))
            ' Custom equipment shows with two decimals, and 0 when the value is null.
            txtCustomEquip.DataBindings.Add(New Binding("Text", v, "CustomEquipValue", True, DataSourceUpdateMode.OnValidation, 0, "F2"))

            ' Cleared so the next call takes the refresh path unless a caller sets the flag again.
            ChangingVehicles = False
        Else
            If LoadingVehicles Then
                ' If we are loading the vehicles for the first time then don't
                ' respond to the Selected Index Changed event
                LoadingVehicles = False
            Else
                ' If the user is choosing a new vehicle from the list then 
                ' set the bindings again to that vehicle.
                Dim i As Integer

                ' Remembered because resetting DataSource can move the selection.
                i = lstVehicles.SelectedIndex

                ' Resetting DataSource raises SelectedIndexChanged, which calls back in here. This
                ' flag makes that nested call only clear the flag and return.
                LoadingVehicles = True
                lstVehicles.DataSource = CType(PolicyHolder.Policy, AUPolicy).VehicleNames
                ChangingVehicles = True
                ' If the index did not move, reselecting would raise no event, so the rebind is
                ' called directly. Otherwise assigning the index raises SelectedIndexChanged,
                ' which rebinds.
                If i = lstVehicles.SelectedIndex Then
                    ChangeVehicleBindings()
                Else
                    lstVehicles.SelectedIndex = i
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Physically removes cars flagged Deleted. Any exception is logged, and removals already made
    ''' stay in place.
    ''' </summary>
    Private Sub CleanUpVehicleList()
        ' Remove the cars that have been deleted from the vehicle list
        Dim i As Integer

        Dim iDeleted As New List(Of Integer)
        Try

            For i = 0 To CType(PolicyHolder.Policy, AUPolicy).NumOfCars - 1
                If CType(PolicyHolder.Policy, AUPolicy).Cars.Item(i).Deleted Then
                    ' Add the index of the deleted auto to the list.
                    iDeleted.Add(i)
                End If
            Next

            Dim iCount As Integer = 0
            For Each deletedItem As Integer In iDeleted
                ' Indexes are collected in ascending order, so each earlier removal shifts later
                ' ones down by one. Example: deleted cars at 1 and 3 are removed at 1, then at 3 -
                ' 1 = 2.
                CType(PolicyHolder.Policy, AUPolicy).Cars.RemoveAt(deletedItem - iCount)
                iCount += 1
            Next

        Catch ex As Exception
            Logging.Log(ex.ToString)

        End Try


    End Sub

    ''' <summary>
    ''' The "Loading.." tip and DoEvents let the form repaint before the blocking service call. Only
    ''' WebException triggers the retry prompt; other exceptions propagate. On Cancel the model list
    ''' and the tip are left unchanged.
    ''' </summary>
    Private Sub LoadVehicleModels(ByVal Make As String)
        MainToolTip.SetToolTip(cboModel, "Loading..")
        System.Windows.Forms.Application.DoEvents()

        Dim VH As New com.zenlatro.www.VINHelper
        Dim sModels As String = String.Empty
        Dim sModelsArray As Array = Nothing

        ' Takes the year typed by the user, passing two years before the current local year as the
        ' default for DataConvert.
        Dim y1 As Integer = DataConvert.ToInt32(txtYear.Text, LocalTime().Date.Year - 2)  'read model year from user

        ' Makes HTTP requests send their body without waiting for a 100-Continue reply. This is a
        ' process-wide ServicePointManager setting.
        System.Net.ServicePointManager.Expect100Continue = False
        Dim bLoaded As Boolean = False
        Do Until bLoaded
            Try
                sModels = VH.GetModels("YOUR-ACCOUNT-ID", y1, Make)
                bLoaded = True
            Catch ex As System.Net.WebException
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error - VINHelper Issues", ex, Nothing, Nothing)
                If MessageBox.Show("The following error occurred while attempting to get a current list of Vehicle Models:" & vbNewLine & vbNewLine & ex.Message, "VIN Helper Web Service - Models", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            End Try
        Loop
        ' The reply is read as one comma-separated string with double quotes stripped. For
        ' example, "X","Y" becomes the items X and Y.
        sModelsArray = sModels.Replace(Chr(34), String.Empty).Split(","c)

        'Clear out old list of vehicle models
        cboModel.Items.Clear()

        'Add in new list of vehicle models
        cboModel.Items.AddRange(sModelsArray)

        MainToolTip.SetToolTip(cboModel, String.Empty)
    End Sub

    ''' <summary>
    ''' The first time the list gets focus, focus moves to the VIN box and Tag is set. Later focus
    ''' stays on the list.
    ''' </summary>
    Private Sub lstVehicles_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVehicles.GotFocus
        ' If the tag of this list is nothing then adjust the focus to the text box

        ' However, the next time the auto list is about to get focus, 
        ' then don't get it since the user is probably tabbing through
        ' the list instead of clicking into it.
        If lstVehicles.Tag Is Nothing Then
            txtVIN.Focus()
            lstVehicles.Tag = True
        End If
    End Sub

    ''' <summary>
    ''' Rebinds first, then labels the shared button by the selected car's state.
    ''' </summary>
    Private Sub lstVehicles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVehicles.SelectedIndexChanged
        ChangeVehicleBindings()

        If CType(PolicyHolder.Policy, AUPolicy).Cars.Item(lstVehicles.SelectedIndex).Deleted Then
            ' If the selected vehicle in the list is marked as deleted, then
            ' the user is only able to undelete(Recover) it.
            btnVehRemove.Text = "Recover"
            ' Recovering a car adds it back to the active count, so it follows the six-car limit
            ' used for adding.
            btnVehRemove.Enabled = CanAddVehicles
            ' The tip is cleared before the new text is set.
            MainToolTip.SetToolTip(btnVehRemove, String.Empty)
            MainToolTip.SetToolTip(btnVehRemove, "Click here to place the currently selected Vehicle back on this Policy.")
        Else
            ' Otherwise, the selected vehicle is active and they may remove it
            ' from the policy, if possible.
            btnVehRemove.Text = "Remove"
            btnVehRemove.Enabled = CanRemoveVehicles
            MainToolTip.SetToolTip(btnVehRemove, String.Empty)
            MainToolTip.SetToolTip(btnVehRemove, "Click here to Remove the currently selected Vehicle from this Policy.")
        End If
    End Sub

    ''' <summary>
    ''' Appends a blank car, reloads the list and selects the last entry. Selecting it goes through
    ''' the refresh path, so the forced rebind afterwards makes sure the controls point at the new
    ''' car.
    ''' </summary>
    Private Sub btnVehAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVehAdd.Click
        CType(PolicyHolder.Policy, AUPolicy).Cars.Add(New AUCar)

        lstVehicles.DataSource = CType(PolicyHolder.Policy, AUPolicy).VehicleNames
        System.Windows.Forms.Application.DoEvents()

        ' Make sure the new vehicle is selected
        lstVehicles.SelectedIndex = lstVehicles.Items.Count - 1

        ' Change Vehicle Bindings so the fields are bound to the new vehicle.
        ChangingVehicles = True
        ChangeVehicleBindings()

        If pnlVehicle.Enabled = False Then
            pnlVehicle.Enabled = True
        End If

        ' Give the VIN field the focus
        txtVIN.Focus()

        ' Recomputed after the add. For example, reaching six active cars disables Add.
        btnVehAdd.Enabled = CanAddVehicles
        btnVehRemove.Enabled = CanRemoveVehicles

    End Sub

    ''' <summary>
    ''' The button toggles between Remove and Recover, based on its text and the selected car's
    ''' Deleted flag.
    ''' </summary>
    Private Sub btnVehRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVehRemove.Click

        ' Stops a Remove when no active car is left; a Recover passes this check.
        If Not CanRemoveVehicles AndAlso btnVehRemove.Text = "Remove" Then
            Exit Sub
        End If

        ' A deleted car comes back only while fewer than six cars are active. The message quotes
        ' the same limit of 6 that CanAddVehicles uses.
        If CType(PolicyHolder.Policy, AUPolicy).Cars.Item(lstVehicles.SelectedIndex).Deleted Then
            If CanAddVehicles Then
                CType(PolicyHolder.Policy, AUPolicy).Cars.Item(lstVehicles.SelectedIndex).Deleted = False
            Else
                MessageBox.Show(Me, String.Format("Currently only {0} vehicles can be present on an Auto Policy. Please delete a vehicle before attempting to recover this one.", 6), "Too Many Vehicles")
            End If
        Else
            ' Delete is called on the car rather than RemoveAt on Cars. The car keeps its
            ' position, which CreateEndorsement_VehicleInfo relies on.
            CType(PolicyHolder.Policy, AUPolicy).Cars.Item(lstVehicles.SelectedIndex).Delete()
        End If

        ' When vehicles have been purged from the list restore the remaining
        ' vehicles to the vehicle list and remember the currently selected
        ' item in the list so it can be re-selected
        Dim iSelectedIndex As Integer = lstVehicles.SelectedIndex

        ' Restore the items to the vehicle list
        ChangingVehicles = True
        ' ChangingVehicles is set first, so the selection events from reloading the list rebind
        ' the controls instead of refreshing again.
        lstVehicles.DataSource = CType(PolicyHolder.Policy, AUPolicy).VehicleNames
        ' Restores the selection that reloading the list may have moved.
        lstVehicles.SelectedIndex = iSelectedIndex

        If lstVehicles.Items.Count < 1 Then
            pnlVehicle.Enabled = False
        End If

        btnVehAdd.Enabled = CanAddVehicles
        ' The label was set by SelectedIndexChanged. Recover follows the add limit, and Remove
        ' needs at least one active car.
        If btnVehRemove.Text = "Remove" Then
            btnVehRemove.Enabled = CanRemoveVehicles
        Else
            btnVehRemove.Enabled = CanAddVehicles
        End If

    End Sub

    ''' <summary>
    ''' Follows the same retry pattern as LoadVehicleModels.
    ''' </summary>
    Public Sub LoadVehicleMakes()
        MainToolTip.SetToolTip(cboMake, "Loading..")
        System.Windows.Forms.Application.DoEvents()
        Dim VH As New com.zenlatro.www.VINHelper
        Dim sMakers As String = String.Empty
        Dim sMakersArray As Array = Nothing
        System.Net.ServicePointManager.Expect100Continue = False

        ' Makes are always requested for two years before the current local year, not for the year
        ' typed in txtYear.
        Dim y As Integer = LocalTime().Date.Year - 2

        Dim bLoaded As Boolean = False
        Do Until bLoaded
            Try
                sMakers = VH.GetMakers("YOUR-ACCOUNT-ID", y)
                bLoaded = True
            Catch ex As System.Net.WebException
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error - VINHelper Issues", ex, Nothing, Nothing)
                If MessageBox.Show("The following error occurred while attempting to get a current list of Vehicle Makes:" & vbNewLine & vbNewLine & ex.Message, "VIN Helper Web Service - Makes", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            End Try
        Loop
        sMakersArray = sMakers.Replace(Chr(34), String.Empty).Split(","c)


        'Clear out old list of vehicle makes
        cboMake.Items.Clear()

        'Add in new list of vehicle makes
        cboMake.Items.AddRange(sMakersArray)
        MainToolTip.SetToolTip(cboMake, String.Empty)
    End Sub

    ''' <summary>
    ''' Also handles txtVIN.Validating, next to txtVIN_Validating, so each validation of the VIN box
    ''' also runs the list refresh.
    ''' </summary>
    Private Sub txtVIN_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIN.Validating
        ChangeVehicleBindings()
    End Sub

    Private Sub txtVIN_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtVIN.Validating
        ValidateVIN()
    End Sub

    ''' <summary>
    ''' A year change reloads the makes, but the makes request does not use the typed year. Skipped
    ''' while the form loads.
    ''' </summary>
    Private Sub txtYear_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYear.Validating
        If FormLoading Then
            Return
        End If

        LoadVehicleMakes()
    End Sub

    ''' <summary>
    ''' Shared by Make and Model. Skipped during load and during a vehicle switch. Otherwise it
    ''' refreshes the list, and a change of Make reloads models for the Make text.
    ''' </summary>
    Private Sub cboMakeModel_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboMake.Validating, cboModel.Validating
        If FormLoading Then
            Return
        End If

        If ChangingVehicles Then
            ' The user isn't actually done editing if they are simply changing vehicles
            Exit Sub
        End If

        ChangeVehicleBindings()

        If TypeOf (sender) Is ComboBox Then

            ' The sender is identified by control name, so only cboMake triggers the model reload.
            If CType(sender, ComboBox).Name <> "cboModel" Then
                LoadVehicleModels(cboMake.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Does nothing for an empty VIN. The indicator shows the intermediate symbol until the service
    ''' answers, and keeps it if the user cancels the retry prompt.
    ''' </summary>
    Private Sub ValidateVIN()
        If String.IsNullOrEmpty(txtVIN.Text) Then
            Exit Sub
        End If

        Logging.Log("Beginning VIN Validation")
        lblVehVINValidationResult.ForeColor = g_clrIntermediateColor
        lblVehVINValidationResult.Text = g_cIntermediateSymbol
        MainToolTip.SetToolTip(txtVIN, "Validating VIN.")
        System.Windows.Forms.Application.DoEvents()

        Logging.Log("Creating VIN Validator instance")
        Dim VH As New com.zenlatro.www.VINHelper
        Dim vehData As com.zenlatro.www.VehicleData = Nothing
        System.Net.ServicePointManager.Expect100Continue = False
        Dim bLoaded As Boolean = False
        Do Until bLoaded
            Try
                Logging.Log("Begin VIN Validator Service Request")
                ' Apostrophes are doubled before sending. For example, A'B is sent as A''B.
                vehData = VH.ValidateVIN("YOUR-ACCOUNT-ID", txtVIN.Text.Replace("'", "''"))
                bLoaded = True
            Catch ex As System.Net.WebException
                SendErrorReportEmail(String.Empty, "InsurancePro Runtime Error - VINHelper Issues", ex, Nothing, Nothing)
                If MessageBox.Show("The following error occurred while attempting to validate this VIN and obtain more vehicle information:" & vbNewLine & vbNewLine & ex.Message, "VIN Helper Web Service - VIN Validation", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            End Try
        Loop

        ' If we reach this point in the routine then the above generated VehicleData object for the VIN
        ' Should contain information about a Vehicle if the VIN is valid, so lets validate it!
        Logging.Log("Validating VIN Validator Response")
        ' The loop exits normally only after a successful call, so vehData is set when execution
        ' reaches here.
        If vehData.VINValid Then
            lblVehVINValidationResult.ForeColor = g_clrSuccessColor
            lblVehVINValidationResult.Text = g_cSuccessSymbol
            MainToolTip.SetToolTip(lblVehVINValidationResult, "The VIN entered is valid. Click here to validate again.")

            ' Writing the controls' Text pushes year, make and model into the bound car, because
            ' those bindings update on property change.
            txtYear.Text = vehData.YearModel
            cboMake.Text = vehData.Maker
            cboModel.Text = vehData.Model

        Else
            ' An invalid VIN leaves year, make and model as they were.
            lblVehVINValidationResult.ForeColor = g_clrFailureColor

            lblVehVINValidationResult.Text = g_cFailureSymbol
            MainToolTip.SetToolTip(lblVehVINValidationResult, "The VIN entered is not valid. Click here to validate again.")
        End If

        ' Clears the "Validating VIN." tip; the result tip stays on the label.
        MainToolTip.SetToolTip(txtVIN, "")
    End Sub

End Class

' Represents an auto insurance policy mapped to tblAUPolicy. It adds coverage limit strings, a
' non-owner flag, and lists of cars and drivers to the inherited policy data. Clone deep-copies
' the insured, each car and each driver. CloneToNew builds on Clone, then zeroes record and link
' IDs and points back-references at the copy. GetChanges returns one flat list: base policy
' differences first, then properties declared on AUPolicy, then driver and vehicle sections built
' from AUDriver.GetChanges and AUCar.GetChanges, with items paired by list position. DriverNames
' and VehicleNames give numbered display text for the two lists.
Imports System.Windows.Forms
Imports PRISATRO.Utilities.Database
Imports PRISATRO.Utilities
Imports System.Reflection

<ClassStorage("tblAUPolicy")>
Public Class AUPolicy
    Inherits InsPolicy

    Private m_bNonOwner As Boolean

    Private m_strLiabBILimits As String
    Private m_strLiabPDLimits As String
    Private m_strMedPayLimit As String
    Private m_strPIPLimit As String
    Private m_strUninsBILimits As String
    Private m_strUninsPDLimits As String
    Private m_strUnderinsBILimits As String
    Private m_strUnderinsPDLimits As String

    ''' <summary>
    ''' Both lists start empty. Entries flagged Deleted stay in them, so counts and name lists
    ''' include them.
    ''' </summary>
    Private m_lstCars As List(Of AUCar)
    Private m_lstDrivers As List(Of AUDriver)

    Public Sub New()
        MyBase.New()

        m_lstDrivers = New List(Of AUDriver)
        m_lstCars = New List(Of AUCar)
        ' Every coverage limit starts as the literal "None", not an empty string.
        m_strLiabBILimits = "None"
        m_strLiabPDLimits = "None"
        m_strMedPayLimit = "None"
        m_strPIPLimit = "None"
        m_strUninsBILimits = "None"
        m_strUninsPDLimits = "None"
        m_strUnderinsBILimits = "None"
        m_strUnderinsPDLimits = "None"
    End Sub


    Public Function Clone() As AUPolicy
        ' MemberwiseClone shares every reference field with the original. The lines below replace
        ' the insured and both lists with copies.
        Dim oClone As AUPolicy = MemberwiseClone()
        oClone.AgencyBuzzPolicyID = 0

        oClone.Insured = Insured.Clone()

        ' A new list is required; otherwise cars added to the clone would also appear in this
        ' policy's list.
        oClone.Cars = New List(Of AUCar)
        For Each oCar In Cars
            Dim oNewCar As AUCar = oCar.Clone()
            oClone.Cars.Add(oNewCar)
        Next

        oClone.Drivers = New List(Of AUDriver)
        ' Each AUDriver.Clone also copies that driver's violations, so the whole driver tree is
        ' separate.
        For Each oDriver In Drivers
            Dim oNewDriver As AUDriver = oDriver.Clone()
            oClone.Drivers.Add(oNewDriver)
        Next
        Return oClone
    End Function


    Public Function Copy() As AUPolicy
        Return Clone()
    End Function


    ''' <summary>
    ''' Creates a new policy based on the currents and 
    ''' similar characteristics
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Overrides Function CloneToNew() As InsPolicy
        ' Starts from a deep copy, so none of the resets below touch this policy.
        Dim oClone As AUPolicy = Me.Clone

        ' Record and link IDs on the policy, insured, cars, drivers and violations are all set to
        ' 0, so no copied record keeps the source's IDs.
        oClone.RecordID = 0
        oClone.InsuredLinkID = 0
        oClone.Insured.RecordID = 0
        oClone.Insured.PolicyLinkID = 0
        ' The insured's and each driver's Policy reference are pointed at the clone, so they no
        ' longer refer to the source policy.
        oClone.Insured.Policy = oClone

        oClone.AgencyBuzzPolicyID = 0

        ' Fresh Commissions and Endorsements objects, so the new policy carries none of the
        ' source's.
        oClone.Commissions = New Commissions
        oClone.Endorsements = New Endorsements

        For Each car In oClone.Cars
            car.RecordID = 0
            car.PolicyLinkID = 0
        Next

        For Each dr In oClone.Drivers
            dr.RecordID = 0
            dr.PolicyLinkID = 0
            dr.Policy = oClone
            For Each v In dr.Violations
                ' Violations are reached through their driver and get the same ID reset.
                v.RecordID = 0
                v.PolicyLinkID = 0
            Next
        Next

        Return oClone
    End Function


    Overrides Function GetChanges(ByRef oPolicy As InsPolicy) As List(Of ListClasses.PropertyValueChange)
        ' A missing policy yields an empty list.
        If oPolicy Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)
        ' The two runtime types must match exactly, not merely both be InsPolicy. On a mismatch
        ' the exception names both types. This check also makes the CType(oPolicy, AUPolicy) casts
        ' below succeed.
        If Me.GetType IsNot oPolicy.GetType Then Throw New InvalidOperationException( _
                    String.Format("Unable to obtain changes for this instance. The Policy passed is of a different type ({0}) when a type of {1} was expected.", _
                                  oPolicy.GetType.Name, Me.GetType.Name))

        Dim lstChanges As List(Of ListClasses.PropertyValueChange)

        'Get the values from the base policy class
        lstChanges = MyBase.GetChanges(oPolicy)

        Dim oProps() As PropertyInfo

        'Compare this policy's values with that of the new policy class
        oProps = GetType(AUPolicy).GetProperties(BindingFlags.DeclaredOnly Or BindingFlags.Public Or BindingFlags.Instance)
        For Each oProp In oProps

            Try
                Select Case oProp.Name.ToString
                    ' The four list-valued properties are skipped here. NumOfCars and NumOfDrivers
                    ' are not skipped, so a count difference also appears as its own entry.
                    Case "Cars", "VehicleNames", "Drivers", "DriverNames"
                        'These are lists that require iteration and are handled below
                    Case Else

                        If oProp.GetGetMethod Is Nothing = False Then
                            ' oPolicy is the earlier state: its value becomes OriginalValue and
                            ' this instance's becomes CurrentValue. An exception while reading or
                            ' comparing is logged, and that property is skipped.
                            If oProp.GetValue(Me, Nothing) <> oProp.GetValue(oPolicy, Nothing) Then
                                Dim pvChange As New ListClasses.PropertyValueChange
                                pvChange.PropertyName = oProp.Name
                                pvChange.OriginalValue = oProp.GetValue(oPolicy, Nothing)
                                pvChange.CurrentValue = oProp.GetValue(Me, Nothing)
                                lstChanges.Add(pvChange)
                            End If
                        End If

                End Select

            Catch ex As Exception
                Logging.Log(ex.ToString)
            End Try
        Next
        oProps = Nothing

        Dim strTitle As String = "* Driver changes -------------------------------------------"
        ' Section header entries are PropertyValueChange items that carry text in PropertyName and
        ' set no values.
        Dim oPVC As New ListClasses.PropertyValueChange
        oPVC.PropertyName = strTitle
        Dim lstListChanges As New List(Of ListClasses.PropertyValueChange)

        'Do the driver objects changes
        For i As Integer = 0 To Math.Max(Me.Drivers.Count - 1, CType(oPolicy, AUPolicy).Drivers.Count - 1)
            If i > Me.Drivers.Count - 1 Then
                lstChanges.Add(oPVC)
                oPVC.PropertyName = "* Removed Driver"
                lstChanges.Add(oPVC)
                oPVC.PropertyName = strTitle
                ' A removed driver is the original against a blank AUDriver, so its non-default
                ' values and each of its violations are listed as removed.
                lstChanges.AddRange((New AUDriver).GetChanges(CType(oPolicy, AUPolicy).Drivers(i)))

            ElseIf i > CType(oPolicy, AUPolicy).Drivers.Count - 1 Then
                lstChanges.Add(oPVC)
                oPVC.PropertyName = "* Added Driver"
                lstChanges.Add(oPVC)
                oPVC.PropertyName = strTitle
                ' An added driver is compared against a blank AUDriver, so its values and
                ' violations appear as additions.
                lstChanges.AddRange(Me.Drivers(i).GetChanges((New AUDriver)))
            Else
                lstListChanges.Clear()
                lstListChanges = Me.Drivers(i).GetChanges(CType(oPolicy, AUPolicy).Drivers(i))
                ' A header is added only when a paired driver differs, so unchanged drivers add
                ' nothing.
                If lstListChanges.Count > 0 Then
                    lstChanges.Add(oPVC)
                    lstChanges.AddRange(lstListChanges)
                End If
            End If
        Next

        'Do the vehicle changes
        strTitle = "* Vehicle changes ------------------------------------------"
        oPVC.PropertyName = strTitle
        ' Vehicles use the same pairing. One car here and none in oPolicy makes the loop run from
        ' 0 to 0 and take the added branch.
        For i As Integer = 0 To Math.Max(Me.Cars.Count - 1, CType(oPolicy, AUPolicy).Cars.Count - 1)
            If i > Me.Cars.Count - 1 Then
                lstChanges.Add(oPVC)
                oPVC.PropertyName = "* Removed Vehicle"
                lstChanges.Add(oPVC)
                oPVC.PropertyName = strTitle
                lstChanges.AddRange((New AUCar).GetChanges(CType(oPolicy, AUPolicy).Cars(i)))

            ElseIf i > CType(oPolicy, AUPolicy).Cars.Count - 1 Then
                lstChanges.Add(oPVC)
                oPVC.PropertyName = "* Added Vehicle"
                lstChanges.Add(oPVC)
                oPVC.PropertyName = strTitle
                ' An added car is compared with a new AUCar, so fields equal to its defaults, such
                ' as "None" coverages or the default year, are not listed.
                lstChanges.AddRange(Me.Cars(i).GetChanges(New AUCar))
            Else
                lstListChanges.Clear()
                lstListChanges = Me.Cars(i).GetChanges(CType(oPolicy, AUPolicy).Cars(i))
                If lstListChanges.Count > 0 Then
                    lstChanges.Add(oPVC)
                    lstChanges.AddRange(lstListChanges)
                End If
            End If
        Next
        lstListChanges.Clear()
        lstListChanges = Nothing

        Return lstChanges
    End Function

#Region " Properties "

    ''' <summary>
    ''' Gets the list of cars attached to this policy
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.Variant)>
    Overridable Property Cars As List(Of AUCar)
        <DebuggerStepThrough()> Get
            Return m_lstCars
        End Get
        <DebuggerStepThrough()> Set(value As List(Of AUCar))
            m_lstCars = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.Variant)>
    Overridable Property Drivers As List(Of AUDriver)
        <DebuggerStepThrough()> Get
            Return m_lstDrivers
        End Get
        <DebuggerStepThrough()> Set(value As List(Of AUDriver))
            m_lstDrivers = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property DriverNames As System.Collections.Specialized.StringCollection
        <DebuggerStepThrough()> Get
            ' The list is rebuilt on each read and the setter does nothing. Numbering starts at 1
            ' and counts deleted drivers, so a deleted second driver gives "2. (Deleted Driver)"
            ' and the third stays "3.".
            Dim oList As New System.Collections.Specialized.StringCollection
            Dim i As Integer = 1

            For Each dr In Me.Drivers
                If dr.Deleted Then
                    oList.Add(i & ". (Deleted Driver)")
                Else
                    oList.Add(i & ". " & dr.FirstName & " " & dr.LastName)
                End If
                i = i + 1
            Next

            Return oList
        End Get
        <DebuggerStepThrough()> Set(value As System.Collections.Specialized.StringCollection)

        End Set
    End Property

    ''' <summary>
    ''' Gets the names of the vehicles based on year, make, model
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Property VehicleNames As System.Collections.Specialized.StringCollection
        <DebuggerStepThrough()> Get
            ' Uses the same numbering as DriverNames, built from Year, Make and Model: a first car
            ' with Make "Ford" and Model "Focus" reads "1. " followed by its year and "Ford
            ' Focus". Assigning to this property has no effect.
            Dim oList As New System.Collections.Specialized.StringCollection
            Dim i As Integer = 1
            For Each c In Me.Cars
                If c.Deleted Then
                    oList.Add(i & ". (Deleted Vehicle)")
                Else
                    oList.Add(i & ". " & c.Year & " " & c.Make & " " & c.Model)
                End If
                i = i + 1
            Next

            Return oList
        End Get
        <DebuggerStepThrough()> Set(value As System.Collections.Specialized.StringCollection)

        End Set
    End Property

    Public Property LiabBILimits As String
        <DebuggerStepThrough()> Get
            Return m_strLiabBILimits
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strLiabBILimits = value
        End Set
    End Property

    Public Property LiabPDLimits As String
        <DebuggerStepThrough()> Get
            Return m_strLiabPDLimits
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strLiabPDLimits = value
        End Set
    End Property

    Public Property MedPayLimit As String
        <DebuggerStepThrough()> Get
            Return m_strMedPayLimit
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strMedPayLimit = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.Bit)>
    Overridable Property NonOwner As Boolean
        <DebuggerStepThrough()> Get
            Return m_bNonOwner
        End Get
        <DebuggerStepThrough()> Set(value As Boolean)
            m_bNonOwner = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.Int)>
    Overridable ReadOnly Property NumOfCars As Integer
        <DebuggerStepThrough()> Get
            ' Counts every car, including those flagged Deleted.
            Return Cars.Count
        End Get
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.Int)>
    Overridable ReadOnly Property NumOfDrivers As Integer
        <DebuggerStepThrough()> Get
            ' Counts every driver, including those flagged Deleted.
            Return Drivers.Count
        End Get
    End Property

    Public Property PIPLimit As String
        <DebuggerStepThrough()> Get
            Return m_strPIPLimit
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strPIPLimit = value
        End Set
    End Property

    Public Property UninsBILimits As String
        <DebuggerStepThrough()> Get
            Return m_strUninsBILimits
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strUninsBILimits = value
        End Set
    End Property

    Public Property UninsPDLimits As String
        <DebuggerStepThrough()> Get
            Return m_strUninsPDLimits
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strUninsPDLimits = value
        End Set
    End Property

    Public Property UnderinsBILimits As String
        <DebuggerStepThrough()> Get
            Return m_strUnderinsBILimits
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strUnderinsBILimits = value
        End Set
    End Property

    Public Property UnderinsPDLimits As String
        <DebuggerStepThrough()> Get
            Return m_strUnderinsPDLimits
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strUnderinsPDLimits = value
        End Set
    End Property


#End Region


End Class

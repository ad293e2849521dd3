' Models a driver on an auto policy and is mapped to tblDriver. It adds an exclusion flag, SR22
' filing details and a list of violations to the inherited person data. Clone copies the driver
' and deep-copies each violation, so the copy owns its own list. GetChanges first takes the
' inherited person differences from the base class, then compares the properties declared on the
' runtime type, then walks both violation lists by position and appends each violation's own
' differences. AUPolicy calls Clone and GetChanges for every driver when it copies or compares
' policies.
Imports PRISATRO.Utilities.Database

Imports PRISATRO.Utilities
Imports System.Reflection

<ClassStorage("tblDriver")>
Public Class AUDriver
    Inherits Person

    Private m_bExcluded As Boolean
    Private m_bSR22 As Boolean
    Private m_strSR22CaseNumber As String
    Private m_dtSR22Date As Date
    Private m_strSR22Reason As String
    Private m_strSR22State As String

    ''' <summary>
    ''' Created empty in the constructor, so Clone, NumOfViolations and GetChanges can count and
    ''' iterate a new driver's violations without a null check.
    ''' </summary>
    Private m_lstViolations As List(Of Violation)


    Public Sub New()
        m_bExcluded = False
        m_bSR22 = False
        m_strSR22CaseNumber = String.Empty
        ' SR22Date defaults to the local current date and SR22Reason to "No Insurance". A new
        ' driver therefore has SR22 details filled in even while SR22 is False.
        m_dtSR22Date = LocalTime.Date
        m_strSR22Reason = "No Insurance"
        m_strSR22State = String.Empty
        m_lstViolations = New List(Of Violation)
    End Sub


    Public Function Clone() As AUDriver
        ' MemberwiseClone alone would leave both drivers sharing one violation list. The list is
        ' replaced first, so adding or removing violations on the copy leaves the original
        ' untouched.
        Dim oCopy As AUDriver = MemberwiseClone()
        oCopy.Violations = New List(Of Violation)

        ' Violations here still reads this instance's list, because only oCopy's list was
        ' replaced.
        For Each v In Violations
            Dim vNew As Violation = v.Clone()
            oCopy.Violations.Add(vNew)
        Next

        Return oCopy
    End Function


    Public Function Copy() As AUDriver
        Return Clone()
    End Function


    Public Function GetChanges(ByRef oDriver As AUDriver) As List(Of ListClasses.PropertyValueChange)
        ' A missing comparison driver yields an empty list.
        If oDriver Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)

        ' The base Person comparison supplies the starting list, so inherited differences come
        ' before driver-level ones.
        Dim lstChanges As List(Of ListClasses.PropertyValueChange)

        'Get the values from the People class (phone/email etc)
        lstChanges = MyBase.GetChanges(oDriver)

        Dim oProps() As PropertyInfo
        ' DeclaredOnly on Me.GetType keeps Person's properties from being reported twice. For a
        ' derived instance, it compares that type's own declared properties instead of these.
        oProps = Me.GetType.GetProperties(BindingFlags.DeclaredOnly Or _
                                          BindingFlags.Public Or _
                                          BindingFlags.Instance)
        'Only the properties declared at the Driver level are compared here
        For Each oProp In oProps

            Try
                Select Case oProp.Name.ToString
                    ' The violation list is skipped here and compared item by item below. The
                    ' read-only NumOfViolations is still compared, so a count change also appears
                    ' as its own entry.
                    Case "Violations" 'These are attached objects to this one. We will check them separate

                    Case Else
                        If oProp.GetGetMethod Is Nothing = False Then
                            'Compare this object's values with that of the driver class
                            If oProp.GetValue(Me, Nothing) <> oProp.GetValue(oDriver, Nothing) Then
                                Dim pvChange As New ListClasses.PropertyValueChange
                                pvChange.PropertyName = oProp.Name
                                pvChange.OriginalValue = oProp.GetValue(oDriver, Nothing)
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

        Dim oPVC As New ListClasses.PropertyValueChange
        Dim lstListChanges As New List(Of ListClasses.PropertyValueChange)

        'Get the values of the attached violations
        For i As Integer = 0 To Math.Max(Me.Violations.Count - 1, oDriver.Violations.Count - 1)
            If i > Me.Violations.Count - 1 Then
                oPVC.PropertyName = "* Removed Violation"
                lstChanges.Add(oPVC)
                ' A violation found only in oDriver is compared, as the original, against a blank
                ' Violation, so its values that differ from a new violation's defaults are listed.
                lstChanges.AddRange((New Violation).GetChanges(oDriver.Violations(i)))

            ElseIf i > oDriver.Violations.Count - 1 Then
                oPVC.PropertyName = "* Added Violation"
                lstChanges.Add(oPVC)
                ' A violation found only on this driver is compared against a blank Violation
                ' standing in as the original.
                lstChanges.AddRange(Me.Violations(i).GetChanges(New Violation))
            Else
                lstListChanges.Clear()
                lstListChanges = Violations(i).GetChanges(oDriver.Violations(i))
                If lstListChanges.Count > 0 Then
                    ' A single differing property named RecordID, matched in any letter case, adds
                    ' nothing. A pair that differs only by record ID therefore produces no entry.
                    If lstListChanges.Count = 1 Then
                        'Check if the only property changed is the Record ID... If so, trap it off 
                        If lstListChanges(0).PropertyName.ToUpper <> "RECORDID" Then
                            oPVC.PropertyName = "* Violation Change"
                            lstChanges.Add(oPVC)
                            lstChanges.AddRange(lstListChanges)
                        End If
                    Else
                        'Got more than just the record id change... So continue to add to the list
                        oPVC.PropertyName = "* Violation Change"
                        lstChanges.Add(oPVC)
                        lstChanges.AddRange(lstListChanges)
                    End If
                End If
            End If
        Next

        lstListChanges.Clear()
        lstListChanges = Nothing

        Return lstChanges
    End Function


#Region " Properties "

    <PropertyStorage(SqlDbType.Bit)>
    Overridable Property Excluded As Boolean
        <DebuggerStepThrough()> Get
            Return m_bExcluded
        End Get
        <DebuggerStepThrough()> Set(value As Boolean)
            m_bExcluded = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.Bit)>
    Overridable Property SR22 As Boolean
        <DebuggerStepThrough()> Get
            Return m_bSR22
        End Get
        <DebuggerStepThrough()> Set(value As Boolean)
            m_bSR22 = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Overridable Property SR22CaseNumber As String
        <DebuggerStepThrough()> Get
            Return m_strSR22CaseNumber
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strSR22CaseNumber = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.DateTime)>
    Overridable Property SR22Date As Date
        <DebuggerStepThrough()> Get
            Return m_dtSR22Date
        End Get
        <DebuggerStepThrough()> Set(value As Date)
            m_dtSR22Date = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Overridable Property SR22Reason As String
        <DebuggerStepThrough()> Get
            Return m_strSR22Reason
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strSR22Reason = value
        End Set
    End Property

    <PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Overridable Property SR22State As String
        <DebuggerStepThrough()> Get
            Return m_strSR22State
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strSR22State = value
        End Set
    End Property

    Overridable ReadOnly Property NumOfViolations As Integer
        <DebuggerStepThrough()> Get
            ' Counts every entry in the list.
            Return m_lstViolations.Count
        End Get
    End Property

    Overridable Property Violations As List(Of Violation)
        <DebuggerStepThrough()> Get
            Return m_lstViolations
        End Get
        <DebuggerStepThrough()> Set(value As List(Of Violation))
            m_lstViolations = value
        End Set
    End Property

#End Region


End Class

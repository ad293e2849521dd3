' Holds one vehicle on an auto policy as a stored record mapped to tblCar, with coverage
' deductible and limit strings plus identity fields such as make, model, VIN and year. Clone and
' Copy duplicate the car field by field. Delete only sets a flag. GetChanges lists the public
' readable properties whose values differ from another car. AUPolicy clones each car through
' Clone, shows the Deleted flag in VehicleNames, and builds its vehicle section of changes from
' this GetChanges by pairing cars by position.
Imports System.Windows.Forms
Imports PRISATRO.Utilities
Imports PRISATRO.Utilities.Database
Imports ExtensionMethods

<ClassStorage("tblCar")>
<System.Runtime.InteropServices.ComVisible(False)>
Public Class AUCar
    Inherits BaseStoredRecord

    ''' <summary>
    ''' Set by Delete or by the Deleted property. The car stays in its policy's list, and
    ''' AUPolicy.VehicleNames shows it as "(Deleted Vehicle)" while keeping its number.
    ''' </summary>
    Private m_bDeleted As Boolean = False
    ''' <summary>
    ''' The four coverage fields are display strings. The constructor sets them to the literal
    ''' "None" rather than leaving them Nothing.
    ''' </summary>
    Private m_strCompDed As String
    Private m_strCollDed As String
    Private m_strRentalLimit As String
    Private m_strTowingLimit As String

    Private m_iPolicyLinkID As Integer
    Private m_strMake As String
    Private m_strModel As String
    Private m_strVIN As String
    Private m_iYear As Integer
    Private m_strBodyType As String
    Private m_dCustomEquipValue As Double


    ''' <summary>
    ''' Every string field starts as a real string, so the comparisons in GetChanges compare text.
    ''' The link ID holds PRISATROConstants.InvalidNum until the car is attached to a policy.
    ''' </summary>
    Public Sub New()
        m_iPolicyLinkID = PRISATROConstants.InvalidNum
        ' The default model year is the local current year minus two, read from the clock when the
        ' car is constructed.
        m_iYear = LocalTime.Date.Year - 2
        m_strBodyType = String.Empty
        m_strMake = String.Empty
        m_strModel = String.Empty
        m_strVIN = String.Empty
        m_strCompDed = "None"
        m_strCollDed = "None"
        m_strRentalLimit = "None"
        m_strTowingLimit = "None"
    End Sub

    Public Function Clone() As AUCar
        ' MemberwiseClone copies each field. The fields declared here are value types or strings,
        ' which cannot be changed in place, so editing the copy leaves these values on the
        ' original unchanged.
        Dim oCopy As AUCar = MemberwiseClone()

        Return oCopy
    End Function

    Public Function Copy() As AUCar
        Return Clone()
    End Function

    ''' <summary>
    ''' Only the flag changes; removing the car from any list is left to the caller.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Sub Delete()
        m_bDeleted = True
    End Sub

    ''' <summary>
    ''' Gets the changes made between the current instance of the class 
    ''' and some other instance of the same class
    ''' </summary>
    ''' <param name="oCar"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Overridable Function GetChanges(ByRef oCar As AUCar) As List(Of ListClasses.PropertyValueChange)
        ' A missing comparison car yields an empty list, not every property reported as changed.
        If oCar Is Nothing Then Return New List(Of ListClasses.PropertyValueChange)

        Dim lstChanges As New List(Of ListClasses.PropertyValueChange)
        ' GetProperties with no flags returns every public instance property, inherited ones
        ' included, so base-class properties are compared here too.
        Dim oProps() As Reflection.PropertyInfo = Me.GetType.GetProperties()

        For Each oProp In oProps
            Try
                ' Write-only properties are skipped. The argument is the earlier state: Make
                ' "Ford" here and "Honda" in oCar gives OriginalValue "Honda" and CurrentValue
                ' "Ford".
                If oProp.GetGetMethod Is Nothing = False Then
                    'Compare this object's values with that of the car class
                    If oProp.GetValue(Me, Nothing) <> oProp.GetValue(oCar, Nothing) Then
                        Dim pvChange As New ListClasses.PropertyValueChange
                        pvChange.PropertyName = oProp.Name
                        pvChange.OriginalValue = oProp.GetValue(oCar, Nothing)
                        pvChange.CurrentValue = oProp.GetValue(Me, Nothing)
                        lstChanges.Add(pvChange)
                    End If
                End If
            Catch ex As Exception
                ' If reading or comparing one property throws, the error is logged and the loop
                ' continues, so only that property's entry is lost.
                Logging.Log(ex.ToString)
            End Try
        Next
        oProps = Nothing

        Return lstChanges
    End Function


#Region " Properties "

    Public Property Deleted As Boolean
        <DebuggerStepThrough()> Get
            Return m_bDeleted
        End Get
        <DebuggerStepThrough()> Set(value As Boolean)
            m_bDeleted = value
        End Set
    End Property

    ''' <summary>
    ''' CompDed, CollDed, RentalLimit and TowingLimit carry no PropertyStorage attribute, unlike the
    ''' properties below, but GetChanges still compares them.
    ''' </summary>
    Public Property CompDed As String
        <DebuggerStepThrough()> Get
            Return m_strCompDed
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strCompDed = value
        End Set
    End Property

    Public Property CollDed As String
        <DebuggerStepThrough()> Get
            Return m_strCollDed
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strCollDed = value
        End Set
    End Property

    Public Property RentalLimit As String
        <DebuggerStepThrough()> Get
            Return m_strRentalLimit
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strRentalLimit = value
        End Set
    End Property

    Public Property TowingLimit As String
        <DebuggerStepThrough()> Get
            Return m_strTowingLimit
        End Get
        <DebuggerStepThrough()> Set(value As String)
            m_strTowingLimit = value
        End Set
    End Property

    ''' <summary>
    ''' The unique Record ID of the policy that this Car is attached to
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.Int, ForeignKeyClassType:=GetType(AUPolicy))>
    Overridable Property PolicyLinkID As Integer
        <DebuggerStepThrough()>
        Get
            ' Holds InvalidNum from the constructor until it is set. AUPolicy.CloneToNew resets it
            ' to 0 on each cloned car.
            Return m_iPolicyLinkID
        End Get
        <DebuggerStepThrough()>
        Set(value As Integer)
            m_iPolicyLinkID = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Overridable Property Make As String
        <DebuggerStepThrough()>
        Get
            Return m_strMake
        End Get
        <DebuggerStepThrough()>
        Set(value As String)
            m_strMake = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.VarChar, Size:=25)>
    Overridable Property Model As String
        <DebuggerStepThrough()>
        Get
            Return m_strModel
        End Get
        <DebuggerStepThrough()>
        Set(value As String)
            m_strModel = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.VarChar, Size:=17)>
    Overridable Property VIN As String
        <DebuggerStepThrough()>
        Get
            Return m_strVIN
        End Get
        <DebuggerStepThrough()>
        Set(value As String)
            m_strVIN = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.Int)>
    Overridable Property Year As Integer
        <DebuggerStepThrough()>
        Get
            Return m_iYear
        End Get
        <DebuggerStepThrough()>
        Set(value As Integer)
            m_iYear = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.VarChar, Size:=2)>
    Overridable Property BodyType As String
        <DebuggerStepThrough()>
        Get
            Return m_strBodyType
        End Get
        <DebuggerStepThrough()>
        Set(value As String)
            m_strBodyType = value
        End Set
    End Property

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <PropertyStorage(SqlDbType.Int)>
    Overridable Property CustomEquipValue As Double
        <DebuggerStepThrough()>
        Get
            Return m_dCustomEquipValue
        End Get
        <DebuggerStepThrough()>
        Set(value As Double)
            m_dCustomEquipValue = value
        End Set
    End Property

#End Region

End Class

' Holds one lienholder record whose mapped properties carry column names through
' DBFieldMappingAttribute, and checks it before saving. Both constructors first reset every public
' property by reflection to a type-based default (empty string, 0, 1900-01-01, True), then set
' RecordID to the given id or -1. ValidateLienholderForSave relies on those defaults: it treats
' 1900-01-01 as an unset date and reads string lengths without null checks. Address is composed on
' read from AddressLine1, AddressLine2, City, State and Zip.
Option Explicit On

Imports System

Public Class LienHolder
    Sub New(ByVal id As Integer)
        SetDefaults()
        Me.RecordID = id
    End Sub

    Sub New()
        SetDefaults()
        Me.RecordID = -1
    End Sub

    ''' <summary>
    ''' Types are matched by upper-cased full type name; any other property type is set to Nothing,
    ''' and a failure there is rethrown as InvalidOperationException.
    ''' </summary>
    Private Sub SetDefaults()
        For Each pi As Reflection.PropertyInfo In Me.GetType().GetProperties
            Dim propertyType As String = pi.PropertyType.ToString.ToUpper
            If propertyType = GetType(String).ToString.ToUpper Then
                pi.SetValue(Me, String.Empty, Nothing)
            ElseIf propertyType = GetType(Integer).ToString.ToUpper OrElse propertyType = GetType(Int32).ToString.ToUpper Then
                pi.SetValue(Me, 0, Nothing)
            ElseIf propertyType = GetType(Double).ToString.ToUpper Then
                pi.SetValue(Me, 0, Nothing)
            ElseIf propertyType = GetType(Date).ToString.ToUpper OrElse propertyType = GetType(DateTime).ToString.ToUpper Then
                ' 1900-01-01 is the marker ValidateLienholderForSave treats as no date entered.
                pi.SetValue(Me, New Date(1900, 1, 1), Nothing)
            ElseIf propertyType = GetType(Boolean).ToString.ToUpper Then
                ' Booleans, including Binder, default to True rather than False.
                pi.SetValue(Me, True, Nothing)
            Else
                Try
                    pi.SetValue(Me, Nothing, Nothing)
                Catch ex As Exception
                    Throw New InvalidOperationException(String.Format("Member {0} of type {1} has no usable default value.", pi.Name, pi.GetType.ToString))
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Does nothing when LienType is empty or 'N' in any case; otherwise collects one line per
    ''' failed check and throws a single Exception carrying all of them. Example: LienType 'L' with
    ''' the default date and an empty name throws with two lines. A string property set to Nothing
    ''' makes these length checks throw NullReferenceException instead.
    ''' </summary>
    Public Sub ValidateLienholderForSave()
        If Me.LienType.ToUpper = "N" OrElse Me.LienType.Length < 1 Then
            Exit Sub
        End If

        With New System.Text.StringBuilder
            If Me.LienDate.Year = 1900 AndAlso Me.LienDate.Month = 1 AndAlso Me.LienDate.Day = 1 Then
                ' Check if the lienholder date has been set
                .AppendLine("Invalid date specified for the lienholder")
            End If

            If IsDBNull(Me.LienName) OrElse String.IsNullOrEmpty(Me.LienName) Then
                ' Check if we have a lienholder name
                .AppendLine("Invalid or no lienholder name specified")
            ElseIf Me.LienName.Length > 100 Then
                .AppendLine("Lienholder name is too long")
            End If

            If IsDBNull(Me.Address) OrElse String.IsNullOrEmpty(Me.Address) Then
                ' Check if we have a lienholder address
                .AppendLine("Invalid or no lienholder address specified")
            ElseIf Me.Address.Length > 200 Then
                .AppendLine("Lienholder address is too long")
            End If

            ' Passes when either BridgeID or ClientID is at least 1.
            If Me.BridgeID < 1 AndAlso Me.ClientID < 1 Then
                ' Check if we are already connected to a policy
                .AppendLine("Invalid or no associated policy")
            End If

            If Me.LienType.Length > 100 Then
                .AppendLine("The lien type specified is too long")
            End If

            If Me.Phone.Length > 100 Then
                .AppendLine("The lienholder's phone number is too long")
            End If

            If Me.Fax.Length > 100 Then
                .AppendLine("The lienholder's fax number is too long")
            End If

            If Me.Notes.Length > 200 Then
                .AppendLine("The lienholder notes are too long")
            End If

            If Me.LoanNumber.Length > 100 Then
                .AppendLine("The loan number is too long")
            End If

            If Me.VehicleDescription.Length > 200 Then
                .AppendLine("The vehical description is too long")
            End If

            If .Length > 0 Then
                Throw New Exception(.ToString)
            End If
        End With
    End Sub

    <DBFieldMappingAttribute("lienID")> Public Property RecordID() As Integer
    <DBFieldMappingAttribute("LienName")> Public Property LienName() As String
    <DBFieldMappingAttribute("LienType")> Public Property LienType() As String
    ''' <summary>
    ''' Has no column mapping of its own; the Address setter writes into it.
    ''' </summary>
    Public Property AddressLine1() As String
    ''' <summary>
    ''' The setter stores the whole value in AddressLine1's backing field while the getter rebuilds
    ''' text from the parts, so with the other parts empty a value set and read back gains a
    ''' trailing line break. Example: Line1 '1 Main', City 'Town', State 'ST', Zip '12345' reads as
    ''' '1 Main', a line break, then 'Town, ST 12345'.
    ''' </summary>
    <DBFieldMappingAttribute("LienAddress")> Public Property Address() As String
        Get
            With New System.Text.StringBuilder
                Dim bComma As Boolean = False

                If AddressLine1.Length > 0 Then
                    .AppendLine(AddressLine1)
                End If

                If AddressLine2.Length > 0 Then
                    .AppendLine(AddressLine2)
                End If

                ' Separators go only between city, state and zip parts that are present: ', '
                ' before State and ' ' before Zip, so only State and Zip give 'ST 12345'.
                If City.Length > 0 Then
                    If bComma Then
                        .Append(" ")
                    End If
                    .Append(City)
                    bComma = True
                End If

                If State.Length > 0 Then
                    If bComma Then
                        .Append(", ")
                    End If
                    .Append(State)
                    bComma = True
                End If

                If Zip.Length > 0 Then
                    If bComma Then
                        .Append(" ")
                    End If
                    .Append(Zip)
                End If

                Return .ToString
            End With
        End Get
        Set(ByVal value As String)
            _AddressLine1 = value
        End Set
    End Property
    <DBFieldMappingAttribute("LienPhone")> Public Property Phone() As String
    <DBFieldMappingAttribute("LienFax")> Public Property Fax() As String
    <DBFieldMappingAttribute("LienNotes")> Public Property Notes() As String
    <DBFieldMappingAttribute("Binder")> Public Property Binder() As Boolean
    <DBFieldMappingAttribute("ClientID")> Public Property ClientID() As Integer
    <DBFieldMappingAttribute("LienDate")> Public Property LienDate() As Date
    <DBFieldMappingAttribute("LoanNum")> Public Property LoanNumber() As String
    <DBFieldMappingAttribute("vehDesc")> Public Property VehicleDescription() As String
    <DBFieldMappingAttribute("CarNum")> Public Property CarNumber() As Integer
    <DBFieldMappingAttribute("BridgeID")> Public Property BridgeID() As Integer
    Public Property AddressLine2() As String
    Public Property City() As String
    Public Property State() As String
    Public Property Zip() As String
End Class

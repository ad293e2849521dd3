Imports System.Globalization

''' <summary>
''' Conversions of values read from the database, a TT2 file or a form into typed values. Each one
''' gives the caller's default instead of throwing when the value is Nothing, DBNull or unreadable.
''' </summary>
Public Module DataConvert

    ''' <summary>
    ''' The range SQL Server's datetime column can hold.
    ''' </summary>
    Public ReadOnly SQL_MIN_DATE As Date = New Date(1753, 1, 1)
    Public ReadOnly SQL_MAX_DATE As Date = New Date(9999, 12, 31, 23, 59, 59)

    Private Function IsEmpty(ByVal value As Object) As Boolean
        Return value Is Nothing OrElse TypeOf value Is DBNull
    End Function

    Public Function ToString(ByVal value As Object, Optional ByVal defaultValue As String = "") As String
        If IsEmpty(value) Then Return defaultValue
        Return value.ToString()
    End Function

    ''' <summary>
    ''' Booleans give 1 or 0; text may hold a fraction, which is rounded.
    ''' </summary>
    Public Function ToInt32(ByVal value As Object, ByVal defaultValue As Integer) As Integer
        If IsEmpty(value) Then Return defaultValue
        If TypeOf value Is String Then
            Dim d As Double
            If Double.TryParse(CStr(value).Trim, NumberStyles.Any, CultureInfo.CurrentCulture, d) AndAlso d >= Integer.MinValue AndAlso d <= Integer.MaxValue Then
                Return Convert.ToInt32(d)
            End If
            Return defaultValue
        End If
        Try
            Return Convert.ToInt32(value, CultureInfo.CurrentCulture)
        Catch ex As Exception
            Return defaultValue
        End Try
    End Function

    Public Function ToInt(ByVal value As Object, Optional ByVal defaultValue As Integer = 0) As Integer
        Return ToInt32(value, defaultValue)
    End Function

    ''' <summary>
    ''' Text may carry a currency sign and thousands separators ("$1,250.00").
    ''' </summary>
    Public Function ToDouble(ByVal value As Object, ByVal defaultValue As Double) As Double
        If IsEmpty(value) Then Return defaultValue
        If TypeOf value Is String Then
            Dim d As Double
            If Double.TryParse(CStr(value).Trim, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
            Return defaultValue
        End If
        Try
            Return Convert.ToDouble(value, CultureInfo.CurrentCulture)
        Catch ex As Exception
            Return defaultValue
        End Try
    End Function

    ''' <summary>
    ''' Numbers are True when not zero; text may be True/False, Yes/No, Y/N, T/F or a number.
    ''' </summary>
    Public Function ToBoolean(ByVal value As Object, ByVal defaultValue As Boolean) As Boolean
        If IsEmpty(value) Then Return defaultValue
        If TypeOf value Is Boolean Then Return CBool(value)
        If TypeOf value Is String Then
            Select Case CStr(value).Trim.ToUpperInvariant
                Case "TRUE", "YES", "Y", "T" : Return True
                Case "FALSE", "NO", "N", "F" : Return False
            End Select
            Dim d As Double
            If Double.TryParse(CStr(value).Trim, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d <> 0
            Return defaultValue
        End If
        Try
            Return Convert.ToDouble(value, CultureInfo.InvariantCulture) <> 0
        Catch ex As Exception
            Return defaultValue
        End Try
    End Function

    Public Function ToDateTime(ByVal value As Object, ByVal defaultValue As Date) As Date
        If IsEmpty(value) Then Return defaultValue
        If TypeOf value Is Date Then Return CDate(value)
        Dim d As Date
        If Date.TryParse(value.ToString.Trim, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
        Return defaultValue
    End Function

    ''' <summary>
    ''' A date the datetime column can hold: one outside SQL_MIN_DATE..SQL_MAX_DATE (such as an unset
    ''' Date) becomes IPTime.InvalidDate.
    ''' </summary>
    Public Function SQLFixDate(ByVal value As Date) As Date
        If value < SQL_MIN_DATE OrElse value > SQL_MAX_DATE Then Return IPTime.InvalidDate
        Return value
    End Function

    ''' <summary>
    ''' Text for a parameter of a NOT NULL text column: Nothing becomes an empty string.
    ''' </summary>
    Public Function SQLFixString(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        Return value
    End Function

End Module

Namespace Global.InsurancePro

    ''' <summary>
    ''' The desktop names the same conversions InsurancePro.DataConvert; each passes on to
    ''' IPCoreLib.DataConvert.
    ''' </summary>
    Public Module DataConvert
        Public ReadOnly Property SQL_MIN_DATE As Date
            Get
                Return IPCoreLib.DataConvert.SQL_MIN_DATE
            End Get
        End Property
        Public ReadOnly Property SQL_MAX_DATE As Date
            Get
                Return IPCoreLib.DataConvert.SQL_MAX_DATE
            End Get
        End Property
        Public Function ToString(ByVal value As Object, Optional ByVal defaultValue As String = "") As String
            Return IPCoreLib.DataConvert.ToString(value, defaultValue)
        End Function
        Public Function ToInt32(ByVal value As Object, ByVal defaultValue As Integer) As Integer
            Return IPCoreLib.DataConvert.ToInt32(value, defaultValue)
        End Function
        Public Function ToInt(ByVal value As Object, Optional ByVal defaultValue As Integer = 0) As Integer
            Return IPCoreLib.DataConvert.ToInt(value, defaultValue)
        End Function
        Public Function ToDouble(ByVal value As Object, ByVal defaultValue As Double) As Double
            Return IPCoreLib.DataConvert.ToDouble(value, defaultValue)
        End Function
        Public Function ToBoolean(ByVal value As Object, ByVal defaultValue As Boolean) As Boolean
            Return IPCoreLib.DataConvert.ToBoolean(value, defaultValue)
        End Function
        Public Function ToDateTime(ByVal value As Object, ByVal defaultValue As Date) As Date
            Return IPCoreLib.DataConvert.ToDateTime(value, defaultValue)
        End Function
        Public Function SQLFixDate(ByVal value As Date) As Date
            Return IPCoreLib.DataConvert.SQLFixDate(value)
        End Function
        Public Function SQLFixString(ByVal value As String) As String
            Return IPCoreLib.DataConvert.SQLFixString(value)
        End Function
    End Module

End Namespace

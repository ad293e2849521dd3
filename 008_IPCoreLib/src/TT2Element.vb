Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' One portability record element, written as a line of quoted, comma-separated fields:
''' "KeyName","Scope","value1","value2"...
''' </summary>
Public Class TT2Element

#Region "Properties"

    Private m_KeyName As String = String.Empty
    ''' <summary>
    ''' The keyname that is usually a part of the total name.  For example, 
    ''' TT2.1.1.1 would be represented as "1.1.1" if it were passed in
    ''' </summary>
    ''' <value>The name of the field when written to portability record</value>
    ''' <returns>Field</returns>
    ''' <remarks></remarks>
    Public Property KeyName() As String
        Get
            Return m_KeyName
        End Get
        Set(value As String)
            m_KeyName = value
        End Set
    End Property

    Private m_Scope As String = String.Empty
    Public Property Scope() As String
        Get
            Return m_Scope
        End Get
        Set(value As String)
            m_Scope = value
        End Set
    End Property

    ''' <summary>
    ''' The default of one empty value writes a line such as "1.1.1","A","".
    ''' </summary>
    Private m_PRISATROValues As String() = {String.Empty}
    ''' <summary>
    ''' The values of this element of a code.  For most regular codes, there will only be one value
    ''' that references the internal system.
    ''' </summary>
    ''' <value>Value of this Element</value>
    ''' <returns>Value of the Field</returns>
    ''' <remarks></remarks>
    Public Property PRISATROValues() As String()
        Get
            Return m_PRISATROValues
        End Get
        Set(value As String())
            m_PRISATROValues = value
        End Set
    End Property

#End Region 'END Properties

#Region "Public Methods"

    ''' <summary>
    ''' Convert a TT2Element to a string for storage
    ''' </summary>
    ''' <returns>The representation of this element in portability terms</returns>
    ''' <remarks></remarks>
    Public Overrides Function ToString() As String
        Dim myBuilder As StringBuilder = New StringBuilder
        ' Fields are written without escaping. A line reads back through TT2ElementFromLine
        ' the same way only if no field contains a quote-comma-quote sequence.
        myBuilder.AppendFormat("""{0}"",""{1}""", KeyName, Scope)

        myBuilder.Append(Me.ValuesToString)

        Return myBuilder.ToString
    End Function

    Private Function ValuesToString() As String
        Dim myBuilder As StringBuilder = New StringBuilder
        Dim value As String

        ' An empty array still writes one empty quoted field, so a written line always has at
        ' least three fields.
        If Me.PRISATROValues.Count > 0 Then
            For Each value In Me.PRISATROValues
                myBuilder.AppendFormat(",""{0}""", value)
            Next
        Else
            myBuilder.Append(",""""")
        End If

        Return myBuilder.ToString
    End Function

    ''' <summary>
    ''' Convert a string from a portability input file into a TT2Element
    ''' </summary>
    ''' <param name="line">A line from the input portability file</param>
    ''' <returns></returns>
    ''' <remarks>Doesn't take a TT2Element as an input because that would require making members public</remarks>
    Public Shared Function TT2ElementFromLine(line As String) As TT2Element
        Dim NewElement As New TT2Element
        Dim valueList As New List(Of String)

        ' Splits on the three-character quote-comma-quote separator. For "1.1.1","A","x","y"
        ' the fragments are "1.1.1 with a leading quote, then A, then x, then y with a
        ' trailing quote.
        Dim fragmentStrings() As String = Regex.Split(line, """\,""")
        'Due to the nature of this regular expression, KeyName will have a leading quotation mark
        'and the last value in the list will have a trailing quotation mark
        If fragmentStrings.Count > 2 Then
            ' Replace strips every quote from the key, not only the leading one.
            NewElement.KeyName = fragmentStrings(0).Replace("""", String.Empty)
            NewElement.Scope = fragmentStrings(1)

            For i As Integer = 2 To fragmentStrings.Count - 1
                If i = (fragmentStrings.Count - 1) Then
                    ' Dropping the last character removes the closing quote, which assumes the
                    ' line ends exactly with a quote.
                    valueList.Add(fragmentStrings(i).Substring(0, fragmentStrings(i).Length - 1))
                Else
                    valueList.Add(fragmentStrings(i))
                End If

            Next

            NewElement.PRISATROValues = valueList.ToArray
        End If

        Return NewElement
    End Function

#End Region 'END -- Public Methods

End Class

' Supports sortable list views and labelled enum values. ColHeader is a column header that also
' stores a sort direction. ListViewComparer orders ListView items by the text of one subitem: it
' keeps the column index, sort order and a numeric-conversion flag from its constructor and reads
' them on every Compare call. BridgeSource wraps an eBridgeSource value and shows that value's
' Description attribute as its display text.
Imports System.Collections
Imports System.Windows.Forms

Public Class ColHeader
    Inherits ColumnHeader

    ''' <summary>
    ''' Sort direction stored for this column; it is set from the constructor's asc argument, which
    ''' defaults to True.
    ''' </summary>
    Public ascending As Boolean
    Public Sub New(Optional ByVal text As String = "", Optional ByVal width As Integer = 50, Optional ByVal align As HorizontalAlignment = HorizontalAlignment.Left, Optional ByVal asc As Boolean = True)
        Me.Text = text
        Me.Width = width
        Me.TextAlign = align
        ascending = asc
    End Sub

End Class

Class ListViewComparer
    Implements IComparer
    ' This is how the ListView calls this IComparer object and compares items.
    Public Function Compare(ByVal lv1 As Object, ByVal lv2 As Object) As Integer Implements IComparer.Compare
        ' Cast the objects back to ListViewItems.
        Dim item1 As ListViewItem = lv1
        Dim item2 As ListViewItem = lv2

        ' Get the sub-item values, currency fields start with $ signs
        Dim strText1 As String
        Dim strText2 As String
        ' An item with fewer subitems than the column index is compared as empty text. For
        ' example, column 3 on an item with two subitems reads "" instead of throwing.
        If item1.SubItems.Count <= m_ColumnNumber Then
            strText1 = ""
        Else
            strText1 = item1.SubItems(m_ColumnNumber).Text
        End If
        If item2.SubItems.Count <= m_ColumnNumber Then
            strText2 = ""
        Else
            strText2 = item2.SubItems(m_ColumnNumber).Text
        End If

        If Not m_bAlphaNumericToNumeric Then
            ' Compare as is
            If m_SortOrder = SortOrder.Ascending Then
                ' The checks run in order: currency only when both texts start with "$", then
                ' numeric, then date, then a plain string compare. Each type is used only when
                ' both sides match it. For example, "10" against "9" compares as 10 > 9, whereas a
                ' string compare would put "10" first.
                If strText1.StartsWith("$") And strText2.StartsWith("$") Then
                    Return Double.Parse(strText1, System.Globalization.NumberStyles.Currency).CompareTo(Double.Parse(strText2, System.Globalization.NumberStyles.Currency))
                ElseIf IsNumeric(strText1) And IsNumeric(strText2) Then
                    Return Val(strText1).CompareTo(Val(strText2))
                ElseIf IsDate(strText1) And IsDate(strText2) Then
                    Return Date.Compare(CDate(strText1), CDate(strText2))
                Else
                    Return String.Compare(strText1, strText2)
                End If
            Else
                ' Mirrors the ascending branch with the two texts swapped in every comparison.
                If strText1.StartsWith("$") And strText2.StartsWith("$") Then
                    Return Double.Parse(strText2, System.Globalization.NumberStyles.Currency).CompareTo(Double.Parse(strText1, System.Globalization.NumberStyles.Currency))
                ElseIf IsNumeric(strText1) And IsNumeric(strText2) Then
                    Return Val(strText2).CompareTo(Val(strText1))
                ElseIf IsDate(strText1) And IsDate(strText2) Then
                    Return Date.Compare(CDate(strText2), CDate(strText1))
                Else
                    Return String.Compare(strText2, strText1)
                End If
            End If
        Else
            ' Convert to numeric and then compare
            Dim intValue1 As Long
            Dim intValue2 As Long
            ' A conversion that throws, such as a digit run too long for a Long, becomes -1. Empty
            ' or digit-less text also gives -1. Since digit strings are never negative, these rows
            ' sort lowest when ascending.
            Try
                intValue1 = MakeNumeric(strText1)
            Catch ex As Exception
                intValue1 = -1
            End Try

            Try
                intValue2 = MakeNumeric(strText2)
            Catch ex As Exception
                intValue2 = -1
            End Try

            ' Return the result of comparing the integer values.
            If m_SortOrder = SortOrder.Ascending Then
                If intValue1 = 50 Then
                    intValue1 = 50
                End If
                If intValue2 = 50 Then
                    intValue2 = 50
                End If
                Return intValue1.CompareTo(intValue2)
            Else
                Return intValue2.CompareTo(intValue1)
            End If
        End If

    End Function

    ' Strips all non numbers from strText, in case the field contains alpha numerics
    Private Function MakeNumeric(ByVal strText As String) As Long
        ' Keeps only the characters that pass IsNumeric and joins them. For example, "Policy 12-3"
        ' becomes "123", which gives 123. Separate digit groups merge into one number.
        If String.IsNullOrEmpty(strText) Then Return -1

        Dim strNewText As New System.Text.StringBuilder("")
        ' Check each character.
        For Each ch As Char In strText
            If IsNumeric(ch) Then
                strNewText.Append(ch)
            End If
        Next
        If strNewText.Length = 0 Then Return -1
        Return CType(strNewText.ToString, Long)
    End Function

    ' Return the ListView column number
    Public ReadOnly Property ColumnNumber() As Integer
        Get
            Return m_ColumnNumber
        End Get
    End Property

    ' Return the ListView sort order
    Public ReadOnly Property SortOrder() As SortOrder
        Get
            Return m_SortOrder
        End Get
    End Property

    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder
    Private m_SortType As Type
    Private m_bAlphaNumericToNumeric As Boolean

    ' Initialize the object specifying the column that is being sorted and the sort order.
    Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder, Optional ByVal bAlphaNumericToNumeric As Boolean = False)
        ' Record the column number and sort order.
        m_ColumnNumber = column_number
        m_SortOrder = sort_order
        m_bAlphaNumericToNumeric = bAlphaNumericToNumeric
    End Sub
End Class

Public Class BridgeSource
    ''' <summary>
    ''' Backing field for Source.
    ''' </summary>
    Dim eSOURCE As eBridgeSource
    ''' <summary>
    ''' Kept private so a BridgeSource cannot be created without a source value.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Sub New(ByVal eSrc As eBridgeSource)
        Me.Source = eSrc
    End Sub

    Public ReadOnly Property SourceName As String
        Get
            ' Looks up the enum field named by the current value and returns the Description of
            ' its first DescriptionAttribute. Any value read here is expected to carry that
            ' attribute.
            Return CType(GetType(eBridgeSource).GetField(eSOURCE.ToString()).GetCustomAttributes(
                         GetType(System.ComponentModel.DescriptionAttribute), False)(0), System.ComponentModel.DescriptionAttribute).Description
        End Get
    End Property

    Public Property Source As eBridgeSource
        Get
            Return eSOURCE
        End Get
        Set(value As eBridgeSource)
            eSOURCE = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the description, so list controls that display items through ToString show the
    ''' readable label rather than the enum name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.SourceName
    End Function

End Class

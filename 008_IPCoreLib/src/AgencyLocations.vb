''' <summary>
''' Holds agency locations in two parallel collections: a dictionary keyed by RecordID for lookup
''' and a list for ordered access. Both constructors and Add fill both, and Clear empties both, so
''' they stay matched only when changes go through these methods. Enumeration walks the dictionary
''' values rather than the list.
''' </summary>
<Serializable> _
Public Class AgencyLocations
    Implements IEnumerable(Of AgencyLocation)

#Region " Declarations "

    ''' <summary>
    ''' Location ID that stands for every office (no location filter).
    ''' </summary>
    Public Const AllLocations As Integer = -1

    Private _DictionaryItems As New Dictionary(Of Integer, AgencyLocation)
    Private _ListItems As New List(Of AgencyLocation)
#End Region


#Region " Properties "

    ''' <summary>
    ''' An unknown ID is caught and yields Nothing instead of a KeyNotFoundException.
    ''' </summary>
    Default Public ReadOnly Property Locations(ByVal ID As Integer) As AgencyLocation
        Get
            Try
                Return _DictionaryItems(ID)
            Catch ex As Exception
                Return Nothing
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Returns the live list itself, so callers editing it bypass the dictionary.
    ''' </summary>
    Public ReadOnly Property Items As List(Of AgencyLocation)
        Get
            Return _ListItems
        End Get
    End Property

#End Region


#Region " Constructors "
    Public Sub New(ByVal dt As DataTable)
        ' fill the dictionary
        Dim al As AgencyLocation

        For Each row As DataRow In dt.Rows
            al = New AgencyLocation(row)
            ' A repeated RecordID in the table throws here, before that row reaches the list.
            _DictionaryItems.Add(al.RecordID, al)
            _ListItems.Add(al)
        Next

    End Sub


    Public Sub New()
        _ListItems = New List(Of AgencyLocation)
        _DictionaryItems = New Dictionary(Of Integer, AgencyLocation)

    End Sub

#End Region

#Region " Enumerator definitions "

    ''' <summary>
    ''' Yields dictionary values, and Dictionary does not promise their order matches Items.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of AgencyLocation) Implements System.Collections.Generic.IEnumerable(Of AgencyLocation).GetEnumerator
        Return _DictionaryItems.Values.GetEnumerator 'note - DictionaryItems.IEnumerator does not return what we want
    End Function
    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _DictionaryItems.Values.GetEnumerator
    End Function

#End Region

    Public Sub Clear()
        _DictionaryItems.Clear()
        _ListItems.Clear()
    End Sub

    Public Sub Add(ByVal location As AgencyLocation)
        _ListItems.Add(location)
        _DictionaryItems.Add(location.RecordID, location)
    End Sub
End Class

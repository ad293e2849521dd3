''' <summary>
''' Holds agents both in load order and keyed by RecordID, so lookups by id are dictionary hits
''' while name searches, the "no agent selected" search and combo filling walk the ordered list. A
''' DataTable constructor builds each agent from its row plus that row's semicolon-joined location
''' columns. Both stores must be updated together, as Add does. FillComboBox late-binds to any
''' control exposing Items and SelectedItem.
''' </summary>
<Serializable()>
Public Class Agents
    Implements IEnumerable(Of Agent)

    Private _Items As List(Of Agent) = New List(Of Agent)
    Private _Dictionary As Dictionary(Of Integer, Agent) = New Dictionary(Of Integer, Agent)

    Public Sub New(ByVal dt As DataTable)
        Dim ag As Agent = Nothing
        For Each row As DataRow In dt.Rows

            Dim tmpalData As New List(Of AssignedLocations)

            ' Each locs* column holds one agent's location values joined by ";", and entries at
            ' the same position across the columns describe the same location.
            Dim tmp() As String = DataConvert.ToString(row("locsId"), String.Empty).Split(";")
            Dim tmp1() As String = DataConvert.ToString(row("locsLocationId"), String.Empty).Split(";")
            Dim tmp2() As String = DataConvert.ToString(row("locsDeleted"), String.Empty).Split(";")
            Dim tmp3() As String = DataConvert.ToString(row("locsDefaultLocation"), String.Empty).Split(";") 'dont need to load this in
            ' Starts at 1, so the first split piece is skipped: ";5;7" splits into "", "5" and
            ' "7", giving two locations. The locsId and locsDeleted columns must split into at
            ' least as many pieces as locsLocationId.
            For i As Integer = 1 To tmp1.Count - 1
                Dim tmpal As New AssignedLocations

                tmpal.id = Integer.Parse(tmp(i))
                tmpal.Agentid = row("agentid")
                tmpal.agencyId = tmp1(i)
                tmpal.deleted = tmp2(i)

                tmpalData.Add(tmpal)


            Next

            ag = New Agent(row, tmpalData)
            ' A later row repeating an already loaded RecordID is dropped, so the first row for
            ' each agent wins.
            If Not _Dictionary.ContainsKey(ag.RecordID) Then
                _Items.Add(ag)
                _Dictionary.Add(ag.RecordID, ag)
            End If
        Next
    End Sub

    Public Sub New()
        _Items = New List(Of Agent)
        _Dictionary = New Dictionary(Of Integer, Agent)
    End Sub

    Public Sub Add(ByVal ag As Agent)
        _Items.Add(ag)
        ' Dictionary.Add throws on a RecordID that is already present.
        _Dictionary.Add(ag.RecordID, ag)
    End Sub

    Public Function GetAgentByID(ByVal id As Integer) As Agent
        Dim ag As Agent = Nothing

        ' An unknown id raises KeyNotFoundException, which is caught, so the caller gets Nothing.
        Try
            ag = _Dictionary(id)
        Catch ex As Exception
            ag = Nothing
        End Try

        Return ag
    End Function

    Public Function GetAgentByName(ByVal name As String) As Agent
        Dim ag As Agent = Nothing

        Try
            ' Returns the first agent in load order whose name matches exactly, including case.
            For Each agt As Agent In _Items
                If agt.Name = name Then
                    ag = agt
                    Exit For
                End If
            Next
        Catch ex As Exception
            ag = Nothing
        End Try

        Return ag
    End Function

    Public Function GetNoAgentSelected() As Agent
        ' Trimming and uppercasing make this match regardless of case or padding.
        Return _Items.FirstOrDefault(Function(x As Agent) x.Name.Trim().ToUpper() = "NO AGENT SELECTED")
    End Function

    Public Function GetEnumerator() As IEnumerator(Of Agent) Implements IEnumerable(Of Agent).GetEnumerator
        Return _Items.GetEnumerator
    End Function

    Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _Items.GetEnumerator
    End Function
    Public Enum ShowSet
        ActiveOnly
        DeletedOnly
        All
    End Enum
    Public Sub FillComboBox(ByVal ctrl As Object, ByVal SelectedItem As Agent, ByVal LimitToCurrentAgent As Boolean, Optional ByVal ShowNoAgentSelected As Boolean = True, Optional ByVal DisplaySet As ShowSet = ShowSet.ActiveOnly)
        ' ctrl is Object, so Items and SelectedItem are resolved late-bound at run time.
        ctrl.Items.Clear()

        If LimitToCurrentAgent Then
            If SelectedItem IsNot Nothing Then ctrl.Items.Add(SelectedItem)
        Else
            Dim results As IEnumerable(Of Agent) = Nothing
            Select Case DisplaySet
                Case ShowSet.ActiveOnly
                    results = _Items.Where(Function(a As Agent) a.agentActive).OrderBy(Function(b) b.Name)
                Case ShowSet.DeletedOnly
                    ' agentActive is treated as a truth value above and compared with 0 here, so
                    ' zero means inactive.
                    results = _Items.Where(Function(a As Agent) a.agentActive = 0).OrderBy(Function(b) b.Name)
                Case ShowSet.All
                    results = _Items.OrderBy(Function(b) b.Name)
            End Select
            For Each ag As Agent In results
                ' Uppercases without trimming, unlike GetNoAgentSelected.
                If (ShowNoAgentSelected = True OrElse ag.Name.ToUpper <> "NO AGENT SELECTED") Then ctrl.Items.Add(ag)
            Next

        End If

        If SelectedItem IsNot Nothing Then
            ' An agent that was filtered out, such as an inactive one, is appended so the
            ' selection can still be shown.
            If Not ctrl.Items.Contains(SelectedItem) Then ctrl.Items.Add(SelectedItem)
            ctrl.SelectedItem = SelectedItem
        End If
    End Sub
End Class

''' <summary>
''' Endorsement management form.
''' </summary>
Public Class frmEndManager

#Region " Properties "

    ''' <summary>
    ''' While true, the ItemCheck handler returns at once, so check changes made during setup do not
    ''' move endorsements in or out of the list; the Load handler sets it back to false.
    ''' </summary>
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

    ''' <summary>
    ''' The merge handler reads entries by the list box's checked indices, so it expects entry N
    ''' here to match item N in lstEndorsements.
    ''' </summary>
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

    ''' <summary>
    ''' Gets or sets by position in the backing list; an index outside the list makes List(Of T)
    ''' throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Property Endorsements(ByVal index As Integer) As Endorsement
        <DebuggerStepThrough()> _
        Get
            Return m_lstEndorsements.Item(index)
        End Get
        <DebuggerStepThrough()> _
        Set(ByVal value As Endorsement)
            m_lstEndorsements.Item(index) = value
        End Set
    End Property

#End Region

#Region " Member Variables "
    Private m_bFormLoading As Boolean
    Private m_lstEndorsements As List(Of Endorsement) = New List(Of Endorsement)
    ''' <summary>
    ''' Holds endorsements that were unchecked, keyed by their list box index; assigning through
    ''' Item replaces any earlier entry for the same index.
    ''' </summary>
    Private removedEndorsements As Dictionary(Of Integer, Endorsement) = New Dictionary(Of Integer, Endorsement)
#End Region

    Private Sub btnEndOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndOK.Click
        Me.Close()
    End Sub

    Private Sub btnEndCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub lnkEndSelectAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEndSelectAll.LinkClicked
        ' Each SetItemChecked call can raise ItemCheck, so the set-aside handler may run for each
        ' item.
        For iCtr As Integer = 0 To (lstEndorsements.Items.Count - 1)
            lstEndorsements.SetItemChecked(iCtr, True)
        Next
    End Sub

    Private Sub lnkEndSelectNone_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEndSelectNone.LinkClicked
        For iCtr As Integer = 0 To (lstEndorsements.Items.Count - 1)
            lstEndorsements.SetItemChecked(iCtr, False)
        Next
    End Sub

    ''' <summary>
    ''' Merge the selected endorsements into one endorsement.
    ''' </summary>
    Private Sub lnkMergeSelected_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEndMergeSelected.LinkClicked
        ' The entered name, upper-cased, becomes the merged Type; the text and the money totals
        ' build up from the checked entries.
        Dim objEndorsement As New Endorsement With {.Type = GetInput("Enter a name for the merged Endorsement below", "Merge Endorsements", 50).ToUpper}
        ' A blank or whitespace-only name cancels the merge before anything is removed.
        If String.IsNullOrEmpty(objEndorsement.Type.Trim()) Then Return
        Dim lstIndicesToRemove As List(Of Int32) = New List(Of Int32)
        ' The checked indices are copied first because the removal loop below changes the list
        ' box.
        For Each iIndex As Int32 In Me.lstEndorsements.CheckedIndices
            lstIndicesToRemove.Add(iIndex)
            With objEndorsement
                ' Each block is the Type, two line breaks, then the Text; blocks after the first
                ' are preceded by four line breaks.
                .Text &= If(String.IsNullOrEmpty(objEndorsement.Text), String.Empty, vbCrLf & vbCrLf & vbCrLf & vbCrLf) & Me.Endorsements(iIndex).Type & vbCrLf & vbCrLf & Me.Endorsements(iIndex).Text
                .PremiumChange += Me.Endorsements(iIndex).PremiumChange
                .AgencyCommChange += Me.Endorsements(iIndex).AgencyCommChange
                .NewMonthlyPayment += Me.Endorsements(iIndex).NewMonthlyPayment
            End With
        Next
        Dim iOffset As Int32 = 0
        ' The indices come in ascending order, and each removal shifts later items left by one.
        ' For checked 1 and 3, item 1 goes first, then 3 - 1 = 2.
        For Each iIndex As Int32 In lstIndicesToRemove
            Dim index As Int32 = iIndex - iOffset
            lstEndorsements.Items.RemoveAt(index)
            Me.Endorsements.RemoveAt(index)
            iOffset += 1
        Next
        ' The merged endorsement goes at the end of both lists and shows as checked.
        Endorsements.Add(objEndorsement)
        lstEndorsements.Items.Add(objEndorsement.Type, True)
    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Sets an unchecked endorsement aside and restores it when it is checked again.
    ''' </summary>
    Private Sub lstEndorsements_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstEndorsements.ItemCheck
        If m_bFormLoading Then Return
        Dim lst As CheckedListBox = CType(sender, CheckedListBox)

        ' Changes made while no item is selected are ignored.
        If lst.SelectedItem Is Nothing Then Exit Sub

        ' Unchecking moves the entry out of Endorsements into the set-aside store, while its row
        ' stays in the list box.
        If e.NewValue = CheckState.Unchecked Then
            Dim objEndorsement As Endorsement = Me.Endorsements(e.Index)
            removedEndorsements.Item(e.Index) = objEndorsement
            Me.Endorsements.RemoveAt(e.Index)
        ElseIf e.NewValue = CheckState.Checked And e.CurrentValue = CheckState.Unchecked Then
            Dim objEndorsement As Endorsement = removedEndorsements.Item(e.Index)
            Me.Endorsements.Add(objEndorsement)
        End If
    End Sub

    Private Sub frmEndManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_bFormLoading = False
    End Sub

End Class

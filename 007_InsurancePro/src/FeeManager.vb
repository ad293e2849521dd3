' Loads every fee linked to one client or payment id into a list, shows that list in an edit
' dialog, and writes it back. The expected order of calls is: construct with an id, call Show to
' edit and tidy the list, then call SaveFees. Fees flagged Deleted stay in the list and are
' skipped by the totals, counts and bulk updates.
Option Explicit On

Imports PRISATRO.Utilities

Public Class FeeManager

#Region "Private Variables"

    Private m_iRecordID As Integer = PRISATROConstants.InvalidNum
    Private m_eFeeType As Fee.Types = Fee.Types.PolicyFee
    Private m_lstFees As New List(Of Fee)

#End Region

#Region "Constructors"

    Public Sub New()
        ' No Action
    End Sub

    ''' <summary>
    ''' Runs a query such as "SELECT feeValueID FROM FeeValuesPolicy (nolock) WHERE ClientID = 42"
    ''' and loads each returned id into a Fee.
    ''' </summary>
    Public Sub New(ByVal iRecordID As Integer, Optional ByVal eFeeType As Fee.Types = Fee.Types.PolicyFee)
        m_iRecordID = iRecordID
        m_eFeeType = eFeeType

        Dim strFeeTable As String = Choose(eFeeType, "FeeValuesPolicy", "FeeValues")
        Dim strFeeColumn As String = Choose(eFeeType, "ClientID", "PaymentID")

        Dim strSQL As String = String.Format("SELECT feeValueID FROM {0} (nolock) WHERE {1} = {2}", strFeeTable, strFeeColumn, iRecordID)
        Dim db As New PRISATRO.Utilities.Database.PRISATRODatabase(Setup.ServerConfig.ConnectionString)
        Dim reader As System.Data.SqlClient.SqlDataReader = db.ExecSqlStatement(strSQL)
        Do While reader.Read
            m_lstFees.Add(AgencyFeeSqlDbPersistence.Load(CurrentIPSystem(), CInt(reader(0)), eFeeType))
        Loop
        reader.Close()
        db.CloseConnection()
    End Sub

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' The RecordID setter does not set DataChanged, so SaveFees inserts these fees only if they
    ''' are already flagged as changed.
    ''' </summary>
    Public Sub MarkAllFeesAsNewRecords()
        For Each oFee As Fee In m_lstFees
            If oFee.Deleted Then
                Continue For
            End If

            oFee.RecordID = PRISATROConstants.InvalidNum
        Next
    End Sub

    Public Sub SetFeeType(ByVal eFeeType As Fee.Types)
        m_eFeeType = eFeeType

        For Each oFee As Fee In m_lstFees
            If oFee.Deleted Then
                Continue For
            End If

            ' Fees that already have the target type are left alone. The rest are detached from
            ' their stored row so they save into the new table.
            If oFee.FeeType = eFeeType Then
                Continue For
            End If

            oFee.RecordID = PRISATROConstants.InvalidNum
            oFee.FeeType = eFeeType
        Next
    End Sub

    Public Sub Show(Optional ByVal strTitle As String = "")
        ' The form gets the list object itself, so any edits it makes apply to m_lstFees directly.
        Dim frm As New frmFeeManager(m_iRecordID, m_lstFees)

        If String.IsNullOrEmpty(strTitle) = False Then
            frm.Text = " " & strTitle
        End If

        frm.ShowDialog()

        Dim lstDelete As New List(Of Fee)
        For Each oFee As Fee In m_lstFees
            If oFee.Deleted Then
                Continue For
            End If

            ' Trimming goes through the Name setter, so a name that actually loses whitespace sets
            ' that fee's change flag.
            oFee.Name = oFee.Name.Trim()  'Trim the name for data comparison.
            ' An unsaved fee with no name is removed rather than saved.
            If String.IsNullOrEmpty(oFee.Name) AndAlso oFee.RecordID = PRISATROConstants.InvalidNum Then
                lstDelete.Add(oFee)
                Continue For
            End If

            If oFee.ClientID = PRISATROConstants.InvalidNum Then
                oFee.ClientID = m_iRecordID
            End If
        Next

        ' Fees are removed in a second pass because the list cannot be changed inside the For Each
        ' that walks it.
        For Each oFee As Fee In lstDelete
            m_lstFees.Remove(oFee)
        Next

        lstDelete.Clear()
        frm.Close()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' ClearDeleted is not read. Deleted fees have their rows removed, changed fees are saved, and
    ''' both stay in the list.
    ''' </summary>
    Public Sub SaveFees(Optional ByVal ClearDeleted As Boolean = True)
        For Each oFee As Fee In m_lstFees
            If oFee.Deleted Then
                oFee.Delete()
            ElseIf oFee.DataChanged Then
                oFee.Save()
            End If
        Next
    End Sub

    Public Sub ZeroFees()
        For Each oFee As Fee In m_lstFees
            If oFee.Deleted Then
                Continue For
            End If

            oFee.Amount = 0
        Next
    End Sub

#End Region

#Region "Properties"

    ''' <summary>
    ''' Deleted fees are included here, because a pending deletion still needs SaveFees to run.
    ''' </summary>
    Public ReadOnly Property DataChanged() As Boolean
        Get
            For Each oFee As Fee In m_lstFees
                If oFee.DataChanged Then
                    Return True
                End If
            Next

            Return False
        End Get
    End Property

    ''' <summary>
    ''' For example, live fees of 10 and 15.5 plus a deleted fee of 5 give a total of 25.5.
    ''' </summary>
    Public ReadOnly Property TotalAmount() As Double
        Get
            Dim dTotal As Double = 0

            For Each oFee As Fee In m_lstFees
                If oFee.Deleted Then
                    Continue For
                End If

                dTotal += oFee.Amount
            Next

            Return dTotal
        End Get
    End Property

    Public Property RecordID() As Integer
        Get
            Return m_iRecordID
        End Get
        Set(ByVal value As Integer)
            m_iRecordID = value

            For Each oFee As Fee In m_lstFees
                If oFee.Deleted Then
                    Continue For
                End If

                ' Because ClientID and PaymentID share one field, this sets the link for fees of
                ' either type.
                oFee.ClientID = RecordID
            Next
        End Set
    End Property

    Public Property FeeType() As Fee.Types
        Get
            Return m_eFeeType
        End Get
        Set(ByVal value As Fee.Types)
            m_eFeeType = value

            ' Every fee, deleted or not, has its stored row removed from the old table and is
            ' reset to save as new under the new type.
            For Each oFee As Fee In m_lstFees
                oFee.Delete()
                oFee.RecordID = PRISATROConstants.InvalidNum
                oFee.FeeType = value
            Next
        End Set
    End Property

    ''' <summary>
    ''' Returns the live list, so changes made by callers affect this manager.
    ''' </summary>
    Public ReadOnly Property Fees() As List(Of Fee)
        Get
            Return m_lstFees
        End Get
    End Property

    Public ReadOnly Property FeeCount() As Integer
        Get
            Dim iCount As Integer = 0

            For Each oFee As Fee In m_lstFees
                If oFee.Deleted Then
                    Continue For
                End If

                iCount += 1
            Next

            Return iCount
        End Get
    End Property

#End Region

End Class

' Binds the policy editor's lookup lists (agencies, agents, companies, endorsements) to its combo
' boxes and supplies add/remove rules for the current policy's drivers, owners, persons and
' vehicles. The link getters index a list by a combo box's SelectedIndex, so they return the right
' record only while the list holds its entries in the same order as that combo's items. The link
' setters select an entry by writing the matching display text into the combo. Each add/remove
' rule type-checks PolicyHolder.Policy and counts only entries whose Deleted flag is False. The
' remaining properties wrap plain flags in backing fields.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports BusinessObjects

Partial Public Class frmEditPolicy
    Inherits System.Windows.Forms.Form

#Region " LINK PROPERTIES "
    ''' <summary>
    ''' Gets/Sets the list of all Agencies
    ''' </summary>
    Public Property Agencies() As List(Of ListClasses.AgencyInfo)
        Get
            Return m_lstAgencies
        End Get
        Set(ByVal Value As List(Of ListClasses.AgencyInfo))
            m_lstAgencies = Value
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets Agency Link ID for Current Producer 
    ''' </summary>
    Public Property AgencyLinkID() As Integer
        Get
            ' With no selection SelectedIndex is -1 and the list indexer throws, because there is
            ' no fallback here. A selection must exist before reading this.
            Return Agencies(cboAgencyLocation.SelectedIndex).RecordID
        End Get
        Set(ByVal value As Integer)
            ' Linear scan where the first RecordID match wins. For example, a value matching
            ' Agencies(3) writes that agency's Address into the combo text, which is how the
            ' selection is made. If nothing matches, the combo text is left as it was.
            Dim intCount As Integer = Agencies.Count - 1
            For i As Integer = 0 To intCount
                If Agencies(i).RecordID = value Then
                    cboAgencyLocation.Text = Agencies(i).Address
                    Exit For
                End If
            Next
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets Link ID for selected Agent
    ''' </summary>
    Public Property AgentLinkID() As Integer
        Get
            ' Returns -1 instead of throwing when nothing is selected (SelectedIndex -1) or Agents
            ' is not loaded.
            Try
                Return Agents(cboAgent.SelectedIndex).RecordID
            Catch
                Return -1
            End Try
        End Get
        Set(ByVal value As Integer)
            Try

                ' A value of 1 or more is looked up by RecordID. Zero or a negative value, such as
                ' the -1 the getter returns, picks the entry whose upper-cased Name is "NO AGENT
                ' SELECTED". If either lookup finds nothing, FirstOrDefault gives Nothing and
                ' reading agent.Name throws; the Catch then writes the literal text instead.
                Dim agent As ListClasses.AgentInfo = If(value >= 1, _
                    Agents.FirstOrDefault(Function(a As ListClasses.AgentInfo) a.RecordID = value), _
                    Agents.FirstOrDefault(Function(a As ListClasses.AgentInfo) a.Name.ToUpper = "NO AGENT SELECTED"))
                cboAgent.Text = agent.Name
            Catch
                cboAgent.Text = "No Agent Selected"
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets Link ID for selected Agent2
    ''' </summary>
    Public Property AgentLinkID2() As Integer
        Get
            Try
                ' Uses the same Agents list as cboAgent, so both combos must be filled from that
                ' list in the same order.
                Return Agents(cboAgent2.SelectedIndex).RecordID
            Catch
                Return -1
            End Try
        End Get
        Set(ByVal value As Integer)
            Try

                ' Same lookup rules as AgentLinkID. An unknown ID such as 7 yields Nothing, the
                ' Name access throws, and the fallback text is used.
                Dim agent As ListClasses.AgentInfo = If(value >= 1, _
                    Agents.FirstOrDefault(Function(a As ListClasses.AgentInfo) a.RecordID = value), _
                    Agents.FirstOrDefault(Function(a As ListClasses.AgentInfo) a.Name.ToUpper = "NO AGENT SELECTED"))
                cboAgent2.Text = agent.Name
            Catch
                cboAgent2.Text = "No Agent Selected"
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Gets/Sets the Link ID for the current Company
    ''' </summary>
    Public Property CompanyLinkID() As Integer
        Get
            ' Throws when no company is selected, since index -1 is out of range.
            Return Companies(cboCompany.SelectedIndex).RecordID
        End Get
        Set(ByVal value As Integer)
            ' On the first RecordID match, this sets the company name and also enables the MGA
            ' panel only when that company is flagged MGA. With no match, neither the combo nor
            ' the panel changes.
            Dim intCount As Integer = Companies.Count - 1
            For i As Integer = 0 To intCount
                If Companies(i).RecordID = value Then
                    cboCompany.Text = Companies(i).Name
                    pnlMGA.Enabled = Companies(i).MGA
                    Exit For
                End If
            Next
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets the list of all Agents 
    ''' </summary>
    Public Property Agents() As List(Of ListClasses.AgentInfo)
        Get
            Return m_lstAgents
        End Get
        Set(ByVal Value As List(Of ListClasses.AgentInfo))
            m_lstAgents = Value
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets the list of all Companies (as list)
    ''' </summary>
    Public Property Companies() As List(Of ListClasses.CompanyInfo)
        Get
            Return m_lstCompanies
        End Get
        Set(ByVal Value As List(Of ListClasses.CompanyInfo))
            m_lstCompanies = Value
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets the list of Endorsements
    ''' </summary>
    Public Property Endorsements() As List(Of Endorsement)
        Get
            Return m_lstEndorsements
        End Get
        Set(ByVal Value As List(Of Endorsement))
            m_lstEndorsements = Value
        End Set
    End Property
    ''' <summary>
    ''' Gets/Sets each Endorsement
    ''' </summary>
    Public Property Endorsements(ByVal index As Integer) As Endorsement
        Get
            ' Indexed overload over the same backing list as Endorsements; an index outside 0 to
            ' Count-1 throws.
            Return m_lstEndorsements(index)
        End Get
        Set(ByVal Value As Endorsement)
            m_lstEndorsements(index) = Value
        End Set
    End Property
#End Region

#Region " OBJECT PROPERTIES "

    Public ReadOnly Property ApplicantNameTitle() As String
        Get
            ' The ", " separator appears only when both fields are non-empty. For example, "ABC"
            ' and "123" give "ABC, 123", while "ABC" with an empty policy number gives "ABC".
            Return String.Format("{0}{1}{2}", txtApplicantName.Text, IIf(Not String.IsNullOrEmpty(txtApplicantName.Text) AndAlso Not String.IsNullOrEmpty(txtPolicyNumber.Text), ", ", ""), txtPolicyNumber.Text)
        End Get
    End Property

   Public Property FormLoading() As Boolean
        Get
            Return m_bFormLoading
        End Get
        Set(ByVal Value As Boolean)
            m_bFormLoading = Value
        End Set
    End Property
    ''' <summary>
    ''' Only auto policies can add drivers, capped at six active drivers. Five non-deleted drivers
    ''' give True and six give False; deleted drivers stay in the collection but are not counted.
    ''' </summary>
    Public ReadOnly Property CanAddDrivers() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is AUPolicy Then
                Dim intCount As Integer = 0

                For Each Driver As AUDriver In DirectCast(PolicyHolder.Policy, AUPolicy).Drivers
                    If Not Driver.Deleted Then intCount += 1
                Next
                Return intCount < 6
            Else
                Return False
            End If
        End Get
    End Property
    Public Property Insured() As Person
        Get
            Return PolicyHolder.Insured
        End Get
        Set(ByVal value As Person)
            PolicyHolder.Insured = value
        End Set
    End Property
    ''' <summary>
    ''' At least one active driver must remain. Two active drivers give True and one gives False;
    ''' non-auto policies always give False.
    ''' </summary>
    Public ReadOnly Property CanRemoveDrivers() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is AUPolicy Then
                Dim intCount As Integer = 0

                For Each Driver As AUDriver In DirectCast(PolicyHolder.Policy, AUPolicy).Drivers
                    If Not Driver.Deleted Then intCount += 1
                Next
                Return intCount > 1
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Counts whether Insured and OtherInsured are not deleted, so intCount is 0, 1 or 2; both must
    ''' be non-Nothing or reading Deleted throws. For HO policies the result is True only when the
    ''' count is 2. For MH policies the count can never exceed 2, so the test holds for every count.
    ''' </summary>
    Public ReadOnly Property CanAddOwners() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is HOPolicy Then
                Dim intCount As Integer = 0
                Dim Person As Person = DirectCast(PolicyHolder.Policy, HOPolicy).Insured
                If Not Person.Deleted Then intCount += 1
                Person = DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured
                If Not Person.Deleted Then intCount += 1
                Return intCount > 1
            ElseIf TypeOf PolicyHolder.Policy Is MHPolicy Then
                Dim intCount As Integer = 0
                Dim Person As Person = DirectCast(PolicyHolder.Policy, MHPolicy).Insured
                If Not Person.Deleted Then intCount += 1
                Person = DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured
                If Not Person.Deleted Then intCount += 1
                Return intCount <= 2
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' For both HO and MH policies, removal is allowed only when both Insured and OtherInsured are
    ''' active (count 2). This keeps at least one owner.
    ''' </summary>
    Public ReadOnly Property CanRemoveOwners() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is HOPolicy Then
                Dim intCount As Integer = 0
                Dim Person As Person = DirectCast(PolicyHolder.Policy, HOPolicy).Insured
                If Not Person.Deleted Then intCount += 1
                Person = DirectCast(PolicyHolder.Policy, HOPolicy).OtherInsured
                If Not Person.Deleted Then intCount += 1
                Return intCount > 1
            ElseIf TypeOf PolicyHolder.Policy Is MHPolicy Then
                Dim intCount As Integer = 0
                Dim Person As Person = DirectCast(PolicyHolder.Policy, MHPolicy).Insured
                If Not Person.Deleted Then intCount += 1
                Person = DirectCast(PolicyHolder.Policy, MHPolicy).OtherInsured
                If Not Person.Deleted Then intCount += 1
                Return intCount > 1
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Applies to life and health policies, each capped at six active persons. Five active persons
    ''' give True and six give False; any other policy type gives False.
    ''' </summary>
    Public ReadOnly Property CanAddPersons() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is LIFEPolicy Then
                Dim intCount As Integer = 0

                For Each Person As Person In DirectCast(PolicyHolder.Policy, LIFEPolicy).Persons
                    If Not Person.Deleted Then intCount += 1
                Next
                Return intCount < 6
            ElseIf TypeOf PolicyHolder.Policy Is HEALTHPolicy Then
                Dim intCount As Integer = 0

                For Each Person As Person In DirectCast(PolicyHolder.Policy, HEALTHPolicy).Persons
                    If Not Person.Deleted Then intCount += 1
                Next
                Return intCount < 6
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Keeps at least one active person: two give True and one gives False.
    ''' </summary>
    Public ReadOnly Property CanRemovePersons() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is LIFEPolicy Then
                Dim intCount As Integer = 0

                For Each Person As Person In DirectCast(PolicyHolder.Policy, LIFEPolicy).Persons
                    If Not Person.Deleted Then intCount += 1
                Next
                Return intCount > 1
            ElseIf TypeOf PolicyHolder.Policy Is HEALTHPolicy Then
                Dim intCount As Integer = 0

                For Each Person As Person In DirectCast(PolicyHolder.Policy, HEALTHPolicy).Persons
                    If Not Person.Deleted Then intCount += 1
                Next
                Return intCount > 1
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Vehicle cap for auto policies mirrors the driver cap: fewer than six non-deleted cars are
    ''' needed to add one.
    ''' </summary>
    Public ReadOnly Property CanAddVehicles() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is AUPolicy Then
                Dim intCount As Integer = 0

                For Each Car As AUCar In DirectCast(PolicyHolder.Policy, AUPolicy).Cars
                    If Not Car.Deleted Then intCount += 1
                Next
                Return intCount < 6
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Removal needs two or more active cars so that at least one vehicle remains.
    ''' </summary>
    Public ReadOnly Property CanRemoveVehicles() As Boolean
        Get
            If TypeOf PolicyHolder.Policy Is AUPolicy Then
                Dim intCount As Integer = 0

                For Each Car As AUCar In DirectCast(PolicyHolder.Policy, AUPolicy).Cars
                    If Not Car.Deleted Then intCount += 1
                Next
                Return intCount > 1
            Else
                Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' The policy is treated as new while its RecordID still equals the InvalidNum constant.
    ''' </summary>
    Public ReadOnly Property IsNewPolicy() As Boolean
        Get
            Return PolicyHolder.RecordID.Equals(PRISATRO.Utilities.PRISATROConstants.InvalidNum)
        End Get
    End Property
    Public Property IsRenewing() As Boolean
        Get
            Return m_bIsRenewing
        End Get
        Set(ByVal Value As Boolean)
            m_bIsRenewing = Value
        End Set
    End Property
#End Region
#Region " LOCKING and UNLOCKING FUNCTIONS "
    ''' <summary>
    ''' These private flags only read and write their backing fields; nothing in these accessors
    ''' sets or clears them.
    ''' </summary>
    Private Property ChangingEffectiveDate() As Boolean
        Get
            Return m_bChangingEffDate
        End Get
        Set(ByVal Value As Boolean)
            m_bChangingEffDate = Value
        End Set
    End Property
    Private Property ChangingDrivers() As Boolean
        Get
            Return m_bChangingDrivers
        End Get
        Set(ByVal Value As Boolean)
            m_bChangingDrivers = Value
        End Set
    End Property
    Private Property ChangingOwners() As Boolean
        Get
            Return m_bChangingOwners
        End Get
        Set(ByVal Value As Boolean)
            m_bChangingOwners = Value
        End Set
    End Property
    Private Property ChangingContacts() As Boolean
        Get
            Return m_bChangingContacts
        End Get
        Set(ByVal Value As Boolean)
            m_bChangingContacts = Value
        End Set
    End Property
    Private Property ChangingPersons() As Boolean
        Get
            Return m_bChangingPersons
        End Get
        Set(ByVal Value As Boolean)
            m_bChangingPersons = Value
        End Set
    End Property
    Private Property ChangingVehicles() As Boolean
        Get
            Return m_bChangingVehicles
        End Get
        Set(ByVal Value As Boolean)
            m_bChangingVehicles = Value
        End Set
    End Property
#End Region

End Class

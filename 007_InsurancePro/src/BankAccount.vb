' Loads bank accounts from the IP data web service and presents them to the UI. The BankAccounts
' constructor fetches a DataTable through WebReferenceHelper and builds one BankAccount per row.
' Each BankAccount uses reflection to copy every column named by a DBFieldMapping attribute into
' the matching property. After loading, FillComboBox binds the list to a control sorted by name,
' GetDefaultBankAccountID picks a default through a chain of fallbacks, and both enumerators hand
' out the same list.
Imports System.Data.SqlClient
Imports InsurancePro.IPServicesData
Imports InsurancePro.Setup
Imports System.Reflection

''' <summary>
''' Holds every account returned by a single service call; nothing in this class reloads the list,
''' so a new instance is needed to see server-side changes.
''' </summary>
Public Class BankAccounts
	Implements IEnumerable(Of BankAccount)

	Private _Items As New List(Of BankAccount)
	Public Sub New()

		' Load accounts and accountTypes
		Dim ws As IPServicesData.Data = WebReferenceHelper.GetIPDataAPI(modGlobal.IsTestOrDeveloperMachine)
		' One synchronous web call per instance; the test/developer flag goes to the helper that
		' builds the service proxy, and ServerConfig travels as XML on the request.
		Dim dt As DataTable = ws.GetBankAccounts(modGlobal.IPSERVICES_AUTH, ServerConfig.ToXML())

		Dim _tempBankAccount2 As BankAccount = Nothing
		Using r As DataTableReader = dt.CreateDataReader
			While r.Read
				_Items.Add(New BankAccount(r))
			End While
		End Using

	End Sub

	''' <summary>
	''' ctrl is late-bound, so any control exposing Items, SelectedIndex and SelectedItem works, and
	''' a missing member fails only at run time.
	''' </summary>
	Public Sub FillComboBox(ctrl As Object, AddAllAsSelection As Boolean, SelectedItemID As Integer)
		ctrl.Items.Clear()

		' The synthetic All entry has RecordID 0, so a selected item with ID 0 identifies it, and
		' it sits at index 0 ahead of the sorted accounts.
		If AddAllAsSelection Then
			Dim _allAccounts As New BankAccount
			_allAccounts.Name = "All"
			_allAccounts.RecordID = 0
			ctrl.Items.Add(_allAccounts)
		End If

		For Each i In _Items.OrderBy(Function(x) x.Name)
			ctrl.Items.Add(i)
		Next

		' -1 and 0 both select index 0, which is All when it was added and the first account by
		' name otherwise; any other negative ID matches no branch and sets no selection.
		If (SelectedItemID = -1) OrElse (SelectedItemID = 0 AndAlso Not AddAllAsSelection) Then
			ctrl.SelectedIndex = 0
		ElseIf SelectedItemID = 0 AndAlso AddAllAsSelection Then
			ctrl.SelectedIndex = 0
		ElseIf SelectedItemID > 0 Then
			' The matched object is the same instance that was added to the control, so
			' SelectedItem finds it by reference; e.g. ID 7 absent from the list falls back to
			' index 0.
			Dim qry As BankAccount() = (From i In _Items Where i.RecordID = SelectedItemID).ToArray()
			If qry.Count > 0 Then
				ctrl.SelectedItem = qry(0)
			Else

				ctrl.SelectedIndex = 0
			End If
		End If

	End Sub

	Public Function GetEnumerator() As System.Collections.Generic.IEnumerator(Of BankAccount) Implements System.Collections.Generic.IEnumerable(Of BankAccount).GetEnumerator
		Return _Items.GetEnumerator
	End Function

	Public Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
		Return _Items.GetEnumerator
	End Function

	''' <summary>
	''' Returns a BankAccount despite the name, and Nothing only when no accounts are loaded. Order:
	''' agent default, agency default, the agency's first account in load order, then the first
	''' account by name. Example: the agent's default 12 is not loaded, the agency default is 0, and
	''' the agency has RecordID 3 with accounts 8 and 4 loaded in that order; the result is account
	''' 8.
	''' </summary>
	Public Function GetDefaultBankAccountID(_agent As IPCoreLib.Agent, _agency As AgencyLocation) As BankAccount

		' Check specific user's default.
		Try
			' Each step sits in a Try with an empty Catch, so an exception there just moves on to
			' the next fallback.
			If (_agent IsNot Nothing) AndAlso (_agent.DefaultBankAccountID > 0) Then
				Dim qry = (From i In _Items Where i.RecordID = _agent.DefaultBankAccountID)
				If qry.Count > 0 Then
					Return qry(0)
				End If
			End If
		Catch ex As Exception

		End Try


		' Check the default bank account for the desired agency location.
		Try
			' A default ID of 0 or less counts as none set and skips this step.
			If (_agency IsNot Nothing) AndAlso (_agency.DefaultBankAccountID > 0) Then
				Dim qry = (From i In _Items Where i.RecordID = _agency.DefaultBankAccountID)
				If qry.Count > 0 Then
					Return qry(0)
				End If
			End If
		Catch ex As Exception

		End Try

		' Does not have its own default bank account, will just return the first bank account 
		' associated to the agency
		Try
			If (_agency IsNot Nothing) Then
				' Matches the agency's RecordID and takes the first hit in list order, not name
				' order.
				Dim qry = (From i In _Items Where i.AgencyID = _agency.RecordID)
				If qry.Count > 0 Then
					Return qry(0)
				End If
			End If
		Catch ex As Exception

		End Try


		Dim _tempbackAcct As BankAccount
		' Return the first bank account either for everyone or specific to the agency.
		If _Items.Count > 0 Then
			_tempbackAcct = (From x In _Items Order By x.Name)(0)
		Else
			_tempbackAcct = Nothing
		End If
		Return _tempbackAcct
	End Function


End Class

''' <summary>
''' Data holder for one account; each DBFieldMapping names the result column that the reader
''' constructor copies into that property.
''' </summary>
Public Class BankAccount
	Private _RecordID As Integer
	Private _AgencyID As Integer

	Private _Name As String
	Private _Type As String

	Private _CurrentBalance As Double
	Private _CurrentCheckNumber As Integer
	Private _StartingBalance As Double
	Private _EndingBalance As Double

	<DBFieldMapping("bankID")> Public Property RecordID() As Integer
		Get
			Return _RecordID
		End Get
		Set(ByVal Value As Integer)
			_RecordID = Value
		End Set
	End Property


	<DBFieldMapping("agencyID")> Public Property AgencyID() As Integer
		Get
			Return _AgencyID
		End Get
		Set(ByVal Value As Integer)
			_AgencyID = Value
		End Set
	End Property

	<DBFieldMapping("accName")> Public Property Name() As String
		Get
			Return _Name
		End Get
		Set(ByVal Value As String)
			_Name = Value
		End Set
	End Property

	<DBFieldMapping("accType")> Public Property Type() As String
		Get
			Return _Type
		End Get
		Set(ByVal Value As String)
			_Type = Value
		End Set
	End Property


	<DBFieldMapping("accBalance")> Public Property CurrentBalance() As Double
		Get
			Return _CurrentBalance
		End Get
		Set(ByVal Value As Double)
			_CurrentBalance = Value
		End Set
	End Property

	<DBFieldMapping("accStartBal")> Public Property CurrentCheckNumber() As Integer
		Get
			Return _CurrentCheckNumber
		End Get
		Set(ByVal Value As Integer)
			_CurrentCheckNumber = Value
		End Set
	End Property

	<DBFieldMapping("startBalance")> Public Property StartingBalance() As Double
		Get
			Return _StartingBalance
		End Get
		Set(ByVal Value As Double)
			_StartingBalance = Value
		End Set
	End Property

	<DBFieldMapping("endBalance")> Public Property EndingBalance() As Double
		Get
			Return _EndingBalance
		End Get
		Set(ByVal Value As Double)
			_EndingBalance = Value
		End Set
	End Property

	''' <summary>
	''' Every public property with a DBFieldMapping is read from dr by column name, so the reader
	''' must expose each mapped column. The conversion is chosen by comparing upper-cased full type
	''' names, e.g. SYSTEM.DOUBLE for the balances. DataConvert is given a per-type fallback value.
	''' A Boolean property aborts construction, and other types receive the raw column value.
	''' </summary>
	Public Sub New(ByVal dr As IDataReader)
		For Each p As PropertyInfo In Me.GetType.GetProperties
			Dim attr As DBFieldMappingAttribute() = CType(p.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
			If attr.Count > 0 Then
				Select Case p.PropertyType.ToString.ToUpper
					Case GetType(String).ToString.ToUpper : p.SetValue(Me, DataConvert.ToString(dr(attr(0).Field), String.Empty), Nothing)
					Case GetType(Integer).ToString.ToUpper, GetType(System.Int32).ToString.ToUpper : p.SetValue(Me, DataConvert.ToInt32(dr(attr(0).Field), 0), Nothing)
					Case GetType(Double).ToString.ToUpper : p.SetValue(Me, DataConvert.ToDouble(dr(attr(0).Field), 0.0), Nothing)
					Case GetType(Date).ToString.ToUpper, GetType(System.DateTime).ToString.ToUpper : p.SetValue(Me, DataConvert.ToDateTime(dr(attr(0).Field), #1/1/1900#), Nothing)
					Case GetType(Boolean).ToString.ToUpper : Throw New InvalidOperationException("Boolean fields in the bank account object are not configured.")
					Case Else : p.SetValue(Me, dr(attr(0).Field), Nothing)
				End Select
			End If
		Next
	End Sub

	''' <summary>
	''' Parameterless form used for the All entry in FillComboBox, which sets Name and RecordID
	''' afterwards.
	''' </summary>
	Public Sub New()
		' Write default values to all member variables
		For Each p As PropertyInfo In Me.GetType.GetProperties
			Dim attr As DBFieldMappingAttribute() = CType(p.GetCustomAttributes(GetType(DBFieldMappingAttribute), False), DBFieldMappingAttribute())
			If attr.Count > 0 Then
				Select Case p.GetType.ToString.ToUpper
					Case GetType(String).ToString.ToUpper : p.SetValue(Me, String.Empty, Nothing)
					Case GetType(Integer).ToString.ToUpper, GetType(System.Int32).ToString.ToUpper : p.SetValue(Me, 0, Nothing)
					Case GetType(Double).ToString.ToUpper : p.SetValue(Me, 0, Nothing)
					Case GetType(Date).ToString.ToUpper, GetType(System.DateTime).ToString.ToUpper : p.SetValue(Me, #1/1/1900#, Nothing)
					Case GetType(Boolean).ToString.ToUpper : Throw New InvalidOperationException("Boolean fields in the bank account object are not configured.")
					Case Else
						' If assigning Nothing throws, the error is rethrown naming the member.
						Try
							p.SetValue(Me, Nothing, Nothing)
						Catch ex As System.Exception
							Throw New InvalidOperationException(String.Format("Member {0} of type {1} has no usable default value.", p.Name, p.GetType.ToString))
						End Try
				End Select
			End If
		Next

	End Sub

End Class

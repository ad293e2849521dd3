''' <summary>
''' Holds one record's values in mutable properties, with no validation, events or logic. Every
''' getter and setter reads or writes its private backing field directly. Fields start at .NET
''' defaults: strings are Nothing, numbers are zero and the date is Date.MinValue. Any checks on
''' required values or ranges must be done by whatever code fills or saves this object. lienDate is
''' declared as DateTime over a Date field, which is the same type in Visual Basic, so no conversion
''' happens.
''' </summary>
Public Class LienHolder
	Private m_LienId As Integer
	Private m_LienName As String
	Private m_lienType As String
	Private m_lienAddress As String
	Private m_lienPhone As String
	Private m_lienFax As String
	Private m_lienNotes As String
	Private m_Binder As Short
	Private m_lienClientid As Integer
	Private m_lienDate As Date
	Private m_loanNum As String
	Private m_vehDesc As String
	Private m_CarNum As Integer
	Private m_BridgeId As Integer

	Property lienid() As Integer
		Get
			Return Me.m_LienId
		End Get
		Set(ByVal Value As Integer)
			Me.m_LienId = Value
		End Set
	End Property
	Property LienName() As String
		Get
			Return Me.m_LienName
		End Get
		Set(ByVal Value As String)
			Me.m_LienName = Value
		End Set
	End Property
	Property LienType() As String
		Get
			Return Me.m_lienType
		End Get
		Set(ByVal Value As String)
			Me.m_lienType = Value
		End Set
	End Property

	Property LienAddress() As String
		Get
			Return Me.m_lienAddress
		End Get
		Set(ByVal Value As String)
			Me.m_lienAddress = Value
		End Set
	End Property
	Property LienPhone() As String
		Get
			Return Me.m_lienPhone
		End Get
		Set(ByVal Value As String)
			Me.m_lienPhone = Value
		End Set
	End Property
	Property lienFax() As String
		Get
			Return Me.m_lienFax
		End Get
		Set(ByVal Value As String)
			Me.m_lienFax = Value
		End Set
	End Property
	Property lienNotes() As String
		Get
			Return Me.m_lienNotes
		End Get
		Set(ByVal Value As String)
			Me.m_lienNotes = Value
		End Set
	End Property
	Property binder() As Short
		Get
			Return Me.m_Binder
		End Get
		Set(ByVal Value As Short)
			Me.m_Binder = Value
		End Set
	End Property
	Property lienClientid() As Integer
		Get
			Return Me.m_lienClientid
		End Get
		Set(ByVal Value As Integer)
			Me.m_lienClientid = Value
		End Set
	End Property
	Property lienDate() As DateTime
		Get
			Return Me.m_lienDate
		End Get
		Set(ByVal Value As DateTime)
			Me.m_lienDate = Value
		End Set
	End Property
	Property loanNum() As String
		Get
			Return Me.m_loanNum
		End Get
		Set(ByVal Value As String)
			Me.m_loanNum = Value
		End Set
	End Property
	Property vehDesc() As String
		Get
			Return Me.m_vehDesc
		End Get
		Set(ByVal Value As String)
			Me.m_vehDesc = Value
		End Set
	End Property
	Property CarNum() As Integer
		Get
			Return Me.m_CarNum
		End Get
		Set(ByVal Value As Integer)
			Me.m_CarNum = Value
		End Set
	End Property
	Property BridgeID() As Integer
		Get
			Return Me.m_BridgeId
		End Get
		Set(ByVal Value As Integer)
			Me.m_BridgeId = Value
		End Set
	End Property
End Class

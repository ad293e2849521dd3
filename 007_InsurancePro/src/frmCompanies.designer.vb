Partial Friend Class frmCompanies
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		grdLoading = True
		scanningDone = False
		bOkayToCloseNAIC = True
		bFormLoading = True
		ViewablePoint = New System.Drawing.Point(0, 0)
		HiddenPoint = New System.Drawing.Point(4000, 4000)
		bLockTabs = False
		ABCompanyID = -1
		m_holdABCompanyID = -1
		ab = WebReferenceHelper.GetAgencyBuzzApi(modGlobal.IsTestOrDeveloperMachine())
		companyLock = New Object()
		Companythrd = New System.Threading.Thread(AddressOf LoadCompanyCache)
		Backgroundworker1 = New System.ComponentModel.BackgroundWorker()
		OpenSupplementalFileTarget = New CloudStorage.CSFileDelegateCallback(AddressOf OpenSupplementalFileCallback)
		LoadImageDetailsAsyncCompletedCallback = New System.AsyncCallback(AddressOf LoadImageDetailsAsyncCompleted)
		LoadImageListAsyncTarget = New LoadImageDetailsAsyncDelegate(AddressOf LoadImageListDetailsAsync)
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		MdiParent = frmMain
		frmMain.Show()
		VB6_AddADODataBinding()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso Not IsDisposed Then ' Mono disposes a closed MDI child twice (its MDI client, then the close)
			VB6_RemoveADODataBinding()
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Public WithEvents btnCloseCommissions As System.Windows.Forms.Button
	Public WithEvents btnDeleteCommission As System.Windows.Forms.Button
	Public WithEvents btnAddCommission As System.Windows.Forms.Button
	Public WithEvents cboComType As System.Windows.Forms.ComboBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents _Label4_3 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents lblHeadComm As System.Windows.Forms.Label
	Public WithEvents fraCoPer As System.Windows.Forms.GroupBox
	Public WithEvents lblHead As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents fraNAIC As System.Windows.Forms.GroupBox
	Public WithEvents lstCompanies As System.Windows.Forms.ListBox
	Public WithEvents btnAddCommPercent As System.Windows.Forms.Button
	Public WithEvents txtAdd2 As System.Windows.Forms.TextBox
	Public WithEvents btnSendEmail As System.Windows.Forms.Button
	Public WithEvents btnGoWebsite As System.Windows.Forms.Button
	Public WithEvents txtEmail As System.Windows.Forms.TextBox
	Public WithEvents cboPay As System.Windows.Forms.ComboBox
	Public WithEvents cboBase As System.Windows.Forms.ComboBox
	Public WithEvents cboState As System.Windows.Forms.ComboBox
	Public WithEvents txtAcode As System.Windows.Forms.TextBox
	Public WithEvents cboColl As System.Windows.Forms.ComboBox
	Public WithEvents txtCity As System.Windows.Forms.TextBox
	Public WithEvents txtAdd As System.Windows.Forms.TextBox
	Public WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents txtZip As System.Windows.Forms.TextBox
	Public WithEvents txtWebsite As System.Windows.Forms.TextBox
	Public WithEvents txtComm As System.Windows.Forms.TextBox
	Public WithEvents chkMGA As System.Windows.Forms.CheckBox
	Public WithEvents txtNotes As System.Windows.Forms.TextBox
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents fraMemo As System.Windows.Forms.Panel
	Public WithEvents lstDesc As System.Windows.Forms.ListBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents lblNAIC As System.Windows.Forms.LinkLabel
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents lblStat As System.Windows.Forms.LinkLabel
	Public WithEvents lblEdit As System.Windows.Forms.LinkLabel
	Public WithEvents lblDelCo As System.Windows.Forms.LinkLabel
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents lblAdd As System.Windows.Forms.LinkLabel
	Public WithEvents lblDetail As System.Windows.Forms.Label
	Public WithEvents Frame As System.Windows.Forms.Panel
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class

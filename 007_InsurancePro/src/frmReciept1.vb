' Prints a payment receipt when the form loads, instead of drawing anything on the form itself.
' Each of the three constructors gathers the receipt's data into the properties: the payment, the
' policyholder, the company, the policy agent, the receiving agent and the agency location. The
' Load handler reads only those properties and the FeeValues table. Printing runs top to bottom
' using CurrentX/CurrentY positioning and ends with EndDoc. The agent signature is placed in a
' right-hand column by moving CurrentY back to a saved position after the rest of the page is
' printed.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports VB = Microsoft.VisualBasic
Friend Class frmReciept1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The constructors fill these backing fields and the Load handler reads them. Setting a
    ''' property after construction but before the form loads changes what is printed.
    ''' </summary>
    Private _Payment As Payment = Nothing
    Public Property Payment() As Payment
        Get
            Return _Payment
        End Get
        Set(ByVal Value As Payment)
            _Payment = Value
        End Set
    End Property

    Private _Client As PolicyHolder = Nothing
    Public Property Client() As PolicyHolder
        Get
            Return _Client
        End Get
        Set(ByVal Value As PolicyHolder)
            _Client = Value
        End Set
    End Property

    Private _Company As Company
    Public Property Company() As Company
        Get
            Return _Company
        End Get
        Set(ByVal Value As Company)
            _Company = Value
        End Set
    End Property

    Private _ReceivingAgent As Agent = Nothing
    Public Property ReceivingAgent() As Agent
        Get
            Return _ReceivingAgent
        End Get
        Set(ByVal Value As Agent)
            _ReceivingAgent = Value
        End Set
    End Property

    Private _AgentOnPolicy As Agent = Nothing
    Public Property AgentOnPolicy() As Agent
        Get
            Return _AgentOnPolicy
        End Get
        Set(ByVal Value As Agent)
            _AgentOnPolicy = Value
        End Set
    End Property

    Private _AgencyLocation As AgencyLocation
    Public Property AgencyLocation() As AgencyLocation
        Get
            Return _AgencyLocation
        End Get
        Set(ByVal Value As AgencyLocation)
            _AgencyLocation = Value
        End Set
    End Property

    Public Sub New(ByVal pmt As Payment)
        MyBase.New()
        InitializeComponent()
        Payment = pmt
        ' A ClientID of -1 or lower means the payment has no policyholder. Client and Company then
        ' stay Nothing, and the Load handler skips the client block and the vehicle list.
        If Payment.ClientID > -1 Then
            Client = LoadPolicyHolder(Payment.ClientID)
            Me.Company = gCache.Companies.GetCompany(Client.CompanyLinkID)
            AgentOnPolicy = gCache.Agents.GetAgentByID(Client.AgentLinkID)
        End If
        ' A placeholder agent named "No Agent Selected" replaces a failed lookup. This keeps
        ' AgentOnPolicy non-Nothing so the receipt always prints a Primary Agent line.
        If AgentOnPolicy Is Nothing Then
            Dim noAgent = New Agent()
            noAgent.Name = "No Agent Selected"
            AgentOnPolicy = noAgent
        End If

        ' The receiving agent comes from the payment's AgentID, not from the policy, so it can
        ' differ from AgentOnPolicy.
        ReceivingAgent = gCache.Agents.GetAgentByID(Payment.AgentID)
        If ReceivingAgent Is Nothing Then
            Dim noAgent = New Agent()
            noAgent.Name = "No Agent Selected"
            ReceivingAgent = noAgent
        End If

        ' The location is looked up by the payment's AgencyID and supplies the letterhead. The
        ' Load handler uses it without checking for Nothing.
        AgencyLocation = gCache.AgencyLocations(Payment.AgencyID)
    End Sub

    ''' <summary>
    ''' Loads the payment by its ID. Unlike the Payment constructor, it loads the policyholder
    ''' regardless of ClientID.
    ''' </summary>
    Public Sub New(ByVal pmtID As Integer)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Payment = New Payment(pmtID)
        Client = LoadPolicyHolder(Payment.ClientID)
        Me.Company = gCache.Companies.GetCompany(Client.CompanyLinkID)
        If Client IsNot Nothing Then
            'The Agent On Policy
            AgentOnPolicy = gCache.Agents.GetAgentByID(Client.AgentLinkID)
        End If
        If AgentOnPolicy Is Nothing Then
            Dim noAgent = New Agent()
            noAgent.Name = "No Agent Selected"
            AgentOnPolicy = noAgent
        End If

        'This is the agent for the location payments its being recorded at.
        ReceivingAgent = gCache.Agents.GetAgentByID(Payment.AgentID)
        If ReceivingAgent Is Nothing Then
            Dim noAgent = New Agent()
            noAgent.Name = "No Agent Selected"
            ReceivingAgent = noAgent
        End If

        AgencyLocation = gCache.AgencyLocations(Payment.AgencyID)
    End Sub

    ''' <summary>
    ''' The caller supplies both the payment and the policyholder, so neither is loaded here. Only
    ''' the company, agents and location come from gCache.
    ''' </summary>
    Public Sub New(ByVal pmt As Payment, ByVal pol As PolicyHolder)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Payment = pmt
        Client = pol
        Me.Company = gCache.Companies.GetCompany(Client.CompanyLinkID)
        If Client IsNot Nothing Then
            'The Agent On Policy
            AgentOnPolicy = gCache.Agents.GetAgentByID(Client.AgentLinkID)
        End If
        If AgentOnPolicy Is Nothing Then
            Dim noAgent = New Agent()
            noAgent.Name = "No Agent Selected"
            AgentOnPolicy = noAgent
        End If

        'This is the agent for the location payments its being recorded at.
        ReceivingAgent = gCache.Agents.GetAgentByID(Payment.AgentID)
        If ReceivingAgent Is Nothing Then
            Dim noAgent = New Agent()
            noAgent.Name = "No Agent Selected"
            ReceivingAgent = noAgent
        End If

        AgencyLocation = gCache.AgencyLocations(Payment.AgencyID)
    End Sub

    ''' <summary>
    ''' Shows the print dialog first. If no printer is set afterward, the handler returns without
    ''' printing anything.
    ''' </summary>
    Private Sub frmReciept1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        frmPrtDlg.Show()

        If Printer Is Nothing Then Exit Sub

        Dim n As Short
        Dim X, Y As Single
        Dim YY, XX As Double
        Dim SpacesBeforeLetHead As Short
        Dim i As Integer
        Dim spaces80 As String
        Dim pieces() As String

        ' X is the left margin, Y the top of the letterhead, and XX the extra indent for the
        ' detail block. All of these, and the later 5.0 signature column, are in the units set by
        ' ScaleMode 5.
        X = 0.7
        Y = 0.5
        XX = 0.5
        Printer.DocumentName = "Receipt"
        Printer.PrintQuality = -3
        Printer.ScaleMode = 5
        Printer.Font = FontChangeSize(Printer.Font, 16)
        Printer.Font = FontChangeBold(Printer.Font, True)
        Printer.CurrentX = X
        Printer.CurrentY = Y
        Printer.Font = FontChangeName(Printer.Font, "Verdana")
        Printer.Print(AgencyLocation.Name)
        Printer.Font = FontChangeSize(Printer.Font, 12)
        Printer.Font = FontChangeBold(Printer.Font, False)
        Printer.CurrentX = X
        Printer.Print(AgencyLocation.AddressLine1)
        Printer.CurrentX = X
        Printer.Print(AgencyLocation.City & ", " & AgencyLocation.State & " " & AgencyLocation.Zip)
        Printer.Font = FontChangeSize(Printer.Font, 10)
        Printer.CurrentX = X
        Printer.Print("Phone: " & AgencyLocation.Phone1 & IIf(AgencyLocation.Fax.Length > 0, vbTab & "  Fax: " & AgencyLocation.Fax, String.Empty))
        Printer.CurrentX = X
        Printer.Print(StrDup(75, "_"))
        Printer.Print()
        Printer.Print()
        Printer.Font = FontChangeSize(Printer.Font, 14)
        Printer.FontBold = True
        Printer.CurrentX = X
        ' The leading spaces roughly centre the headings by character count, in the proportional
        ' Verdana font.
        Printer.Print(Space(35) & "PAYMENT RECEIPT")
        Printer.CurrentX = X
        Printer.Print(Space(41) & "Receipt # " & CStr(Payment.ID))
        Printer.FontBold = False
        Printer.Font = FontChangeSize(Printer.Font, 10)
        Printer.Print()
        Printer.Print()
        Printer.CurrentX = X + XX
        Printer.Write("Date:                 " & vbTab & vbTab)
        ' The value column is taken from where the "Date:" label and its two tabs end. Every later
        ' label is written with Write, which stays on the same line, and then its value is placed
        ' at this same column so all values line up.
        Dim YYY As Single = Printer.CurrentX
        Printer.Print(Payment.Date)

        Printer.CurrentX = X + XX
        Printer.Write("Type:")
        Printer.CurrentX = YYY
        Printer.Print(Payment.Type)
        Printer.Print()
        Printer.CurrentX = X + XX
        ' The name, address and policy number lines appear only when the payment belongs to a
        ' policyholder, matching the constructor's ClientID test.
        If Payment.ClientID > -1 Then
            Printer.Write("Client:")
            Printer.CurrentX = YYY
            Printer.Print(Payment.PayerName)
            Printer.CurrentX = X + XX
            Printer.Write("Address:")
            Printer.CurrentX = YYY
            Printer.Print(Client.Insured.Address1)
            Printer.CurrentX = YYY
            Printer.Print(Client.Insured.City & ", " & Client.Insured.State & " " & Client.Insured.ZipCode)
            Printer.Print()

            Printer.FontBold = True
            Printer.CurrentX = X + XX
            Printer.Write("Policy#:")
            Printer.CurrentX = YYY
            Printer.Print(Client.PolicyNumber)
            Printer.FontBold = False
            Printer.CurrentX = X + XX
        End If
        Printer.Write("Company: ")
        Printer.CurrentX = YYY
        If Company IsNot Nothing Then
            Printer.Print(Company.coName)
        End If

        Printer.CurrentX = X + XX
        Printer.Write("Method:")
        Printer.CurrentX = YYY
        Printer.Print(Payment.Method)
        ' The check line appears only for methods containing "Check". A non-blank second check
        ' number is appended after " /", so 1001 and 1002 print as "1001 /1002".
        If Payment.Method.Contains("Check") Then
            Printer.CurrentX = X + XX
            Printer.Write("Check#:")
            Printer.CurrentX = YYY
            Printer.Print(Payment.CheckNumber & IIf(Trim(Payment.Check2Number) <> String.Empty, " /" & Payment.Check2Number, String.Empty))
        End If
        Printer.CurrentX = X + XX
        If AgentOnPolicy IsNot Nothing Then
            Printer.Write("Primary Agent:")
            Printer.CurrentX = YYY
            Printer.Print(AgentOnPolicy.Name)
        Else
            Printer.Print()
        End If
        Printer.CurrentX = X + XX
        If ReceivingAgent IsNot Nothing Then
            Printer.Write("Receiving Agent:")
            Printer.CurrentX = YYY
            Printer.Print(ReceivingAgent.Name)
        Else
            Printer.Print()
        End If
        Printer.CurrentX = X + XX

        Printer.Print()
        Printer.Print()
        Printer.Print()

        ' Courier New is monospaced, so each row can be aligned by characters. The label is padded
        ' or cut to 20 characters and the amount is right-aligned in 10, giving 30 characters that
        ' match the StrDup(30) rules. For example, 1234.5 formats as "$1,234.50", which is nine
        ' characters and gets one leading space.
        Printer.Font = FontChangeName(Printer.Font, "Courier New")
        Printer.Font = FontChangeSize(Printer.Font, 11)
        Printer.FontBold = True
        Printer.CurrentX = X + (XX * 4)
        Printer.Print(VB.Left("Amount" & Space(20), 20) & VB.Right(Space(10) & Vb6Format(Payment.AmountPaying, "$###,##0.00"), 10))
        ' FeeValues rows itemise the fees for this payment. With no rows, a single "Agency Fee"
        ' line from Payment.Fee is printed. Otherwise each row prints its Fee label and amount,
        ' using "0" and 0.0 when a column is null.
        Using reader = SqlHelper.ExecuteReader(Setup.ServerConfig.ConnectionString, CommandType.Text, "select * from FeeValues WITH (nolock) where paymentID = @pid", New SqlParameter("pid", Payment.ID))
            If Not reader.HasRows Then
                Printer.CurrentX = X + (XX * 4)
                Printer.Print(VB.Left("Agency Fee" & Space(20), 20) & VB.Right(Space(10) & Vb6Format(Payment.Fee, "$###,##0.00"), 10))
            Else
                While reader.Read
                    Printer.CurrentX = X + (XX * 4)
                    Printer.Print(VB.Left(DataConvert.ToString(reader("Fee"), CStr(0)) & Space(20), 20) & VB.Right(Space(10) & Vb6Format(DataConvert.ToDouble(reader("amount"), 0.0R), "$###,##0.00"), 10))
                End While
            End If
        End Using
        Printer.CurrentX = X + (XX * 4)
        Printer.Print(StrDup(30, "_"))
        Printer.CurrentX = X + (XX * 4)
        ' TOTAL, Paid and Balance come straight from the Payment properties. They are not summed
        ' from the fee lines printed above.
        Printer.Print(VB.Left("TOTAL" & Space(20), 20) & VB.Right(Space(10) & Vb6Format(Payment.TotalPaymentExpected, "$###,##0.00"), 10))
        Printer.CurrentX = X + (XX * 4)
        Printer.Print(VB.Left("Paid" & Space(20), 20) & VB.Right(Space(10) & Vb6Format(Payment.Paid, "$###,##0.00"), 10))
        Printer.CurrentX = X + (XX * 4)
        Printer.Print(StrDup(30, "_"))
        Printer.CurrentX = X + (XX * 4)
        Printer.Print(VB.Left("Balance" & Space(20), 20) & VB.Right(Space(10) & Vb6Format(Payment.Balance, "$###,##0.00"), 10))

        Printer.CurrentX = X
        Printer.Font = FontChangeName(Printer.Font, "Verdana")
        Printer.Font = FontChangeSize(Printer.Font, 10)
        Printer.FontBold = False

        Printer.Print()
        Printer.Print()
        Printer.Print()

        Printer.CurrentX = X
        ' Notes are printed in 8-point type only when they contain something other than spaces.
        ' The font size is set back to 10 afterwards.
        If Trim(Payment.Notes).Length > 0 Then
            SpacesBeforeLetHead = 120
            Printer.Font = FontChangeSize(Printer.Font, 8)
            Printer.CurrentX = X
            Printer.Print("Payment Note: ")
            ' Notes over 120 characters are wrapped by hand. Line breaks become ". ", the text is
            ' split on spaces, and words are added until the line exceeds 120 characters, then
            ' that line is printed. The word that crosses the limit stays on its line, so a
            ' 118-character buffer plus "word " prints as 123 characters.
            If Len(Payment.Notes) > SpacesBeforeLetHead Then
                spaces80 = Replace(Payment.Notes, vbCrLf, ". ")
                pieces = Split(spaces80, " ")

                spaces80 = ""
                For n = 0 To UBound(pieces)
                    spaces80 = spaces80 & pieces(n) & " "
                    If Len(spaces80) > SpacesBeforeLetHead Then
                        Printer.CurrentX = X
                        Printer.Print(spaces80)
                        spaces80 = ""
                    End If
                Next
                ' Prints whatever words are left after the last full line.
                If Trim(spaces80) <> "" Then
                    Printer.CurrentX = X
                    Printer.Print(spaces80)
                End If
            Else
                Printer.CurrentX = X
                Printer.Print(Replace(Payment.Notes, vbCrLf, ". "))
            End If
            Printer.Font = FontChangeSize(Printer.Font, 10)
        End If
        Printer.Print()
        Printer.Print()
        ' Saves the vertical position before the balance acknowledgement so the agent signature
        ' can later be printed at the same height.
        YY = Printer.CurrentY
        ' The acknowledgement and the client signature line are printed only when money is still
        ' owed. A zero or credit balance skips them.
        If Payment.Balance > 0 Then
            Printer.CurrentX = X + XX
            Printer.Print("I UNDERSTAND THAT THERE IS A BALANCE DUE ON MY ACCOUNT AND I AGREE TO PAY IT.")
            Printer.Print()
            Printer.Print()
            Printer.Print()
            Printer.CurrentX = X + XX
            Printer.Print(StrDup(25, "_"))
            Printer.CurrentX = X + XX
            Printer.Print("    Client's Signature")
        End If
        Printer.Print()
        Printer.CurrentX = X
        ' The due date is the payment date plus DaysUntilNextPayment days, formatted
        ' month/day/year. Zero or negative day counts print nothing.
        If Payment.DaysUntilNextPayment > 0 Then
            Printer.Print("Next payment due on " & Vb6Format(DateAdd(DateInterval.Day, Payment.DaysUntilNextPayment, Payment.Date), "mm/dd/yyyy"))
        End If

        'Lets add a list of vehicles on auto policy.
        If Client IsNot Nothing AndAlso Client.PolicyType = "Auto" Then
            Printer.Font = FontChangeSize(Printer.Font, 8)
            Printer.Print()
            Printer.Print()
            Printer.CurrentX = X
            ' When PolicyType is "Auto", the policy is treated as an AUPolicy. The loop prints
            ' cars 0 through NumOfCars - 1, adding " - " and the VIN only when a VIN is present.
            Dim aup = CType(Client.Policy, AUPolicy)
            Printer.FontBold = True
            Printer.Print("Vehicle(s) listed on Policy: ")
            Printer.FontBold = False
            For i = 0 To aup.NumOfCars - 1
                Printer.CurrentX = X
                Printer.Print(CStr(aup.Cars(i).Year) & " " & aup.Cars(i).Make & " " & aup.Cars(i).Model & IIf(aup.Cars(i).VIN.Length > 0, " - " & aup.Cars(i).VIN, String.Empty))
            Next
            Printer.CurrentX = X
            Printer.Font = FontChangeSize(Printer.Font, 10)
        End If

        ' Moves back to the saved height and prints in a second column at 5.0 units. After four
        ' blank lines, the agent signature sits beside the client signature area instead of below
        ' the vehicle list.
        Printer.CurrentY = YY
        Printer.CurrentX = 5.0F
        Printer.Print()
        Printer.Print()
        Printer.Print()
        Printer.Print()
        Printer.CurrentX = 5.0F
        Printer.Print(StrDup(25, "_"))
        Printer.CurrentX = 5.0F
        Printer.Print("        Agent's Signature")
        Printer.Print()

        ' Ends the print job.
        Printer.EndDoc()
    End Sub
End Class

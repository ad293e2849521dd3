' Imports client records from an Excel workbook into the clientInfo table. It drives Excel through
' late-bound COM automation and appends one new datUpdate record per worksheet row. Each record is
' filled from fixed cell columns, and every driver, vehicle and coverage field the sheet does not
' supply gets a blank or zero default. frmProgress shows the row count while the import runs, and
' Excel is closed and released at the end, whether the import succeeds or fails.
Option Explicit On
Imports System.Data.Common
Imports System.Data.SqlClient
Imports BusinessObjects
Imports System
Imports System.IO
Imports PRISATRO.IP.Service.Common
Imports PRISATRO.IP.Service.BL.Common
Imports win = Microsoft.Win32
Imports com.mosso.cloudfiles
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Net.Mail
Imports InsurancePro.GlobalConstants
Imports InsurancePro.Enums

Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' str must be a path that Excel's Workbooks.Open accepts; the sheet read is whichever one is
    ''' active after opening.
    ''' </summary>
    Private Sub ImportFromExcel(ByRef str As String)
        '-- Import data from excel file to database.
        On Error GoTo ErrImp
        ' Both are late-bound Object variables, so every Excel call below is resolved at run time
        ' and needs Option Strict off.
        Dim xlApp, wsExcel As Object
        Dim i As Integer
        Dim curMaxRec As Integer
        Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()

        xlApp = CreateObject("Excel.Application")
        xlApp.Workbooks.Open(FileName:=str)
        '-- Get Version.
        If Val(xlApp.Application.Version) >= 8 Then '-- Excel 97 or later
            wsExcel = xlApp.ActiveSheet
        Else                                        '-- Excel 95 Or Prior
            wsExcel = xlApp
        End If

        ' The WHERE 0 = 1 filter returns no rows but still gives the recordset the table's
        ' columns, so it exists only to receive AddNew records.
        datUpdate.RecordSource = EncryptionPreQuery() & "SELECT " & DecryptedTableSelection("clientInfo", "*", "") & " FROM clientInfo WITH (nolock) WHERE 0 = 1;" & EncryptionPostQuery()
        datUpdate.Refresh2()
        With datUpdate.RecordSet
            ' From here on, Resume Next replaces the ErrImp handler for the rest of the procedure,
            ' so a failing cell read or Update inside the loop skips that statement and the import
            ' carries on.
            On Error Resume Next
            frmProgress.Show()
            frmProgress.Visible = True
            frmProgress.BringToFront()
            frmProgress.ProgressBar.Minimum = 1
            frmProgress.ProgressBar.Maximum = wsExcel.UsedRange.rows.count - 3
            frmProgress.ProgressBar.Value = 1
            ' Rows 3 through count - 1 are imported: a used range of 10 rows gives rows 3 to 9,
            ' seven records, matching a progress maximum of 10 - 3 = 7.
            curMaxRec = wsExcel.UsedRange.rows.count - 1
            For i = 3 To curMaxRec

                Application.DoEvents()
                ' AddNew opens a blank record that is filled field by field and committed only by
                ' the Update call at the end of the loop body.
                .AddNew()
                'sell date
                .Item("sellDate") = wsExcel.Cells(i, 22)
                'insured email
                .Item("clientEmail") = wsExcel.Cells(i, 15)
                'policy dates..they put the renewal date in the same column.
                .Item("policyEffDate") = wsExcel.Cells(i, 20)

                'term
                .Item("policyTerm") = wsExcel.Cells(i, 28)

                'expiration (keep for what it is worth)
                .Item("policyExpDate") = wsExcel.Cells(i, 21)

                'renewal date (keep for what it is worth)
                .Item("policyRenDate") = wsExcel.Cells(i, 20)

                'policyType
                .Item("policyType") = "Auto"

                ' names
                .Item("applicantName") = Microsoft.VisualBasic.Left(wsExcel.Cells(i, 5) & " " & wsExcel.Cells(i, 3), 40)

                ' business name
                .Item("businessName") = ""
                'street address
                .Item("addressStreet") = wsExcel.Cells(i, 6) & " " & wsExcel.Cells(i, 7)
                'city
                .Item("AddressCity") = wsExcel.Cells(i, 8)
                'state
                .Item("AddressState") = wsExcel.Cells(i, 9)
                'zipcode
                .Item("AddressZip") = wsExcel.Cells(i, 10)

                'homephone
                .Item("homePhone") = wsExcel.Cells(i, 12)
                'businessphone
                .Item("workphone") = wsExcel.Cells(i, 13)


                '-- total #of drivers
                .Item("priorInsurance") = 0
                .Item("numDrivers") = 19
                '-- 1st driver - applicant

                .Item("lname1") = Microsoft.VisualBasic.Left(wsExcel.Cells(i, 5), 50)
                ' Names are cut to 50 characters before searchName is built from them, so sheet
                ' cells "Smith" (column 5) and "Ann" (column 3) give searchName "Ann, Smith" and
                ' applicantName "Smith Ann".
                .Item("fname1") = Microsoft.VisualBasic.Left(wsExcel.Cells(i, 3), 50)
                .Item("searchName") = .Item("fname1") & ", " & .Item("lname1")

                ' Apart from the names, driver 1 gets index 0 and empty text for gender, marital
                ' status and relation, and empty licence and SSN fields; the later driver slots
                ' get the same defaults.
                .Item("gender1index") = 0
                .Item("gender1") = ""

                .Item("married1index") = 0
                .Item("married1") = ""

                ' No column is read for birth dates, so every driver's dob is set to today's local
                ' date as returned by LocalTime.
                .Item("dob1") = LocalTime().Date

                .Item("relation1index") = 0
                .Item("relation1") = ""

                .Item("dl1") = ""
                .Item("dlstate1") = ""
                .Item("dlyear1") = ""

                .Item("ssn1") = ""
                '-- 2nd driver
                .Item("lname2") = ""
                .Item("fname2") = ""

                .Item("gender2index") = 0
                .Item("gender2") = ""

                .Item("married2index") = 0
                .Item("married2") = ""

                .Item("dob2") = LocalTime().Date

                .Item("relation2Index") = 0
                .Item("relation2") = ""

                .Item("dl2") = ""
                .Item("dlstate2") = ""
                .Item("dlyear2") = ""

                .Item("ssn2") = ""
                '-- 3rd driver
                .Item("lname3") = ""
                .Item("fname3") = ""

                .Item("gender3index") = 0
                .Item("gender3") = ""

                .Item("married3index") = 0
                .Item("married3") = ""

                .Item("dob3") = LocalTime().Date

                .Item("relation3Index") = 0
                .Item("relation3") = ""

                .Item("dl3") = ""
                .Item("dlstate3") = ""
                .Item("dlyear3") = ""

                .Item("ssn3") = ""
                '-- 4th driver
                .Item("lname4") = ""
                .Item("fname4") = ""

                .Item("gender4index") = 0
                .Item("gender4") = ""

                .Item("married4index") = 0
                .Item("married4") = ""

                .Item("dob4") = LocalTime().Date

                .Item("relation4Index") = 0
                .Item("relation4") = ""

                .Item("dl4") = ""
                .Item("dlstate4") = ""
                .Item("dlyear4") = ""

                .Item("ssn4") = ""
                '-- 5th driver
                .Item("lname5") = ""
                .Item("fname5") = ""

                .Item("gender5index") = 0
                .Item("gender5") = ""

                .Item("married5index") = 0
                .Item("married5") = ""

                .Item("dob5") = LocalTime().Date

                .Item("relation5Index") = 0
                .Item("relation5") = ""

                .Item("dl5") = ""
                .Item("dlstate5") = ""
                .Item("dlyear5") = ""

                .Item("ssn5") = ""

                '-- 6th driver
                .Item("lname5") = ""
                .Item("fname5") = ""

                .Item("gender5index") = 0
                .Item("gender5") = ""

                .Item("married5index") = 0
                .Item("married5") = ""

                .Item("dob6") = LocalTime().Date

                .Item("relation6Index") = 0
                .Item("relation6") = ""

                .Item("dl6") = ""
                .Item("dlstate6") = ""
                .Item("dlyear6") = ""

                .Item("ssn6") = ""

                '-- vehicles: count.
                .Item("numVeh") = 1

                '-- Vehicle # 1

                .Item("year1") = ""
                ' No vehicle data is read from the sheet; all six vehicle slots are stored as
                ' empty strings.
                .Item("make1") = ""
                .Item("model1") = ""
                .Item("vin1") = ""
                .Item("style1") = ""
                .Item("coll1") = ""
                .Item("comp1") = ""
                .Item("tow1") = ""
                .Item("rent1") = ""

                '-- Vehicle # 2
                .Item("year2") = ""
                .Item("make2") = ""
                .Item("model2") = ""
                .Item("vin2") = ""
                .Item("style2") = ""
                .Item("coll2") = ""
                .Item("comp2") = ""
                .Item("tow2") = ""
                .Item("rent2") = ""

                '-- Vehicle # 3
                .Item("year3") = ""
                .Item("make3") = ""
                .Item("model3") = ""
                .Item("vin3") = ""
                .Item("style3") = ""
                .Item("coll3") = ""
                .Item("comp3") = ""
                .Item("tow3") = ""
                .Item("rent3") = ""

                '-- Vehicle # 4
                .Item("year4") = ""
                .Item("make4") = ""
                .Item("model4") = ""
                .Item("vin4") = ""
                .Item("style4") = ""
                .Item("coll4") = ""
                .Item("comp4") = ""
                .Item("tow4") = ""
                .Item("rent4") = ""

                '-- Vehicle # 5
                .Item("year5") = ""
                .Item("make5") = ""
                .Item("model5") = ""
                .Item("vin5") = ""
                .Item("style5") = ""
                .Item("coll5") = ""
                .Item("comp5") = ""
                .Item("tow5") = ""
                .Item("rent5") = ""
                '-- Vehicle # 6
                .Item("year6") = ""
                .Item("make6") = ""
                .Item("model6") = ""
                .Item("vin6") = ""
                .Item("style6") = ""
                .Item("coll6") = ""
                .Item("comp6") = ""
                .Item("tow6") = ""
                .Item("rent6") = ""
                '-- Coverage
                .Item("bodily") = ""
                .Item("Property") = ""
                .Item("medical") = ""
                .Item("pip") = ""
                .Item("unbi") = ""
                .Item("unpd") = ""
                .Item("uimbi") = ""
                .Item("uimpd") = ""
                .Item("premium") = wsExcel.Cells(i, 37)
                .Item("companyFee") = 0
                .Item("agencyFee") = 0
                .Item("agencyCommission") = 0
                .Item("agentCommission") = 0
                .Item("downPayment") = wsExcel.Cells(i, 38)
                .Item("monthlyPayment") = wsExcel.Cells(i, 42)
                .Item("clientNote") = ""

                ' Column 1 holds the policy number, so a row without one is stored as a quote and
                ' a row with one as an active policy.
                If wsExcel.Cells(i, 1) = "" Then
                    .Item("quoteStatus") = "Quote"
                Else
                    .Item("quoteStatus") = "Active"
                End If

                '-- reuse field
                .Item("policyNum") = Microsoft.VisualBasic.Left(wsExcel.Cells(i, 1), 15)
                ' fileNum is produced by GetFileNumber from the first name and is skipped when
                ' fname1 is DBNull.
                If Not IsDBNull(.Item("fname1")) Then .Item("fileNum") = GetFileNumber(.Item("fname1").ToString, False)

                ' Update writes the record built since AddNew; because Resume Next is active, a
                ' rejected row does not stop the loop.
                .Update()

                ' The bar starts at 1 and rises by one per row, so the label shows the running
                ' count of processed rows.
                frmProgress.ProgressBar.Value = frmProgress.ProgressBar.Value + 1
                frmProgress.lblMsg.Text = "Please Wait... Importing VelsaRio's Record# " & CStr(frmProgress.ProgressBar.Value)

            Next i
        End With
        ' The workbook is closed and Excel quit before the references are cleared, so the COM
        ' objects are released and the hidden Excel instance can exit.
        xlApp.ActiveWorkbook.Close
        xlApp.Quit
        wsExcel = Nothing
        xlApp = Nothing
        Cursor.Current = Cursors.Default
        frmProgress.Close()
        MsgBox("Data imported successfully from VelsaRio's exported Excel Sheet", MsgBoxStyle.Information)
        Exit Sub
' Only errors raised before Resume Next took effect arrive here, such as Excel failing to start,
' the file failing to open or the empty query failing.
ErrImp:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Error Importing Data")
        frmProgress.Close()
        ' Resume Next lets the cleanup below run even when xlApp was never created or no workbook
        ' is open.
        On Error Resume Next
        xlApp.ActiveWorkbook.Close
        xlApp.Quit

    End Sub

End Class

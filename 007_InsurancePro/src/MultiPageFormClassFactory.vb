''' <summary>
''' Builds a MultiPageForm from a form type's display name. Each recognised name maps to a fixed set
''' of page windows, added under key 1 alone or under keys 1 and 2 for two-page forms. Once the
''' pages exist, each one gets the same form ID, client ID and new-form flag, plus a reference back
''' to the container. SaveForm later reads the IDs back from page 1. A name with no matching case
''' raises InvalidFormType instead.
''' </summary>
Public Module MultiPageFormClassFactory
    ''' <summary>
    ''' FormType must match one of the Case strings below; FormID and ClientID are copied to the
    ''' pages without being checked.
    ''' </summary>
    Public Function CreateMultiPageForm(ByVal FormType As String, ByVal FormID As Integer, ByVal ClientID As Integer, ByVal IsNewForm As Boolean) As MultiPageForm
        Dim Form As New MultiPageForm
        ' Keys start at 1 and have no gaps because MultiPageForm indexes its pages from 1 to
        ' Pages.Count. For example, "ACORD Homeowners" gets keys 1 and 2.
        Select Case FormType
            Case "ACORD Dwelling Application"
                Form.Pages.Add(1, New frmDwellingP1())
                Form.Pages.Add(2, New frmDwellingP2())
            Case "ACORD Personal Auto Application (TX)"
                Form.Pages.Add(1, New frmAutoP1())
                Form.Pages.Add(2, New frmAutoP2())
            Case "ACORD Insurance Binder"
                Form.Pages.Add(1, New frmBinder())
            Case "ACORD Additional Interest"
                Form.Pages.Add(1, New frmAddInterest())
            Case "ACORD Agent of Record Change"
                Form.Pages.Add(1, New frmAgentChange())
            Case "ACORD Commercial Application"
                Form.Pages.Add(1, New frmAccCApp1())
                Form.Pages.Add(2, New frmAccCApp2())
            Case "ACORD Commercial General Liability"
                Form.Pages.Add(1, New frmAccGLApp1())
                Form.Pages.Add(2, New frmAccGLApp2())
            Case "ACORD Commercial Property"
                Form.Pages.Add(1, New frmAccPApp1())
                Form.Pages.Add(2, New frmAccPApp2())
            Case "ACORD Certificate of Liability"
                Form.Pages.Add(1, New frmLiabCert())
            Case "ACORD Certificate of Property"
                Form.Pages.Add(1, New frmPropCert())
            Case "ACORD Evidence of Property Insurance"
                Form.Pages.Add(1, New frmEvidence())
            Case "Auto ID Card"
                Form.Pages.Add(1, New frmEndAutoId())
            Case "ACORD Insurance ID Card"
                Form.Pages.Add(1, New frmAutoID())
            Case "ACORD TX Auto ID Card"
                Form.Pages.Add(1, New frmAutoIDCard())
            Case "ACORD SR-22"
                Form.Pages.Add(1, New frmSR22())
            Case "ACORD Workers Compensation"
                Form.Pages.Add(1, New frmWorkP1())
                Form.Pages.Add(2, New frmWorkP2())
            Case "ACORD Homeowners"
                Form.Pages.Add(1, New frmHomeOwnerP1())
                Form.Pages.Add(2, New frmHomeOwnerP2())
            Case "ACORD Cancellation Request"
                Form.Pages.Add(1, New frmCancelReq())
            Case "ACORD Garage and Dealers Section"
                Form.Pages.Add(1, New frmGarageP1())
                Form.Pages.Add(2, New frmGarageP2())
            Case "ACORD Property Loss Notice"
                Form.Pages.Add(1, New frmPropLoss())
            Case "ACORD General Liability Loss"
                Form.Pages.Add(1, New frmGLClaim())
            Case "ACORD Umbrella Section"
                Form.Pages.Add(1, New frmUmbrellaP1())
                Form.Pages.Add(2, New frmUmbrellaP2())
            Case "ACORD Auto Loss Notice"
                Form.Pages.Add(1, New frmAutoLoss())
            Case "Quote - Personal Auto"
                Form.Pages.Add(1, New frmQAuto())
            Case "Quote - Home Owners"
                Form.Pages.Add(1, New frmQHome())
            Case "Quote - Commercial"
                Form.Pages.Add(1, New frmQComm())
            Case "Quote - Mobile Home"
                Form.Pages.Add(1, New frmQMobilHome())
            Case "Quote - Commercial Auto or Cargo"
                Form.Pages.Add(1, New frmQComAuto())
            Case "Endorsement Request for Adding Driver"
                Form.Pages.Add(1, New frmEndAddDrv())
            Case "Endorsement Request for Removing Driver"
                Form.Pages.Add(1, New frmEndRemDrv())
            Case "Endorsement Request for Adding Vehicle"
                Form.Pages.Add(1, New frmEndAddCar())
            Case "Endorsement Request for Removing Vehicle"
                Form.Pages.Add(1, New frmEndRemCar())
            Case "Request to Add Additional Insured/Lienholder"
                Form.Pages.Add(1, New frmEndLein())
            Case "Simple Endorsement Request"
                Form.Pages.Add(1, New frmEndText())
            Case "Fax Cover Sheet"
                Form.Pages.Add(1, New frmFaxCover())
            Case "Invoice for Payment Due"
                Form.Pages.Add(1, New frmLtrInvoice())
            Case "IN State Form SR-50"
                Form.Pages.Add(1, New frmSR50())
            Case "Standard Exclusion Form"
                Form.Pages.Add(1, New frmExclude())
            Case "Texas Exclusion Form 515A"
                Form.Pages.Add(1, New frmTX515a())
            Case "Reinstatement Request"
                Form.Pages.Add(1, New frmReinstate())
            Case "VA State Form FR44"
                Form.Pages.Add(1, New frmFR44())

            Case Else
                ' Any name not listed ends here, so the caller never receives a container without
                ' pages.
                Throw New InvalidFormType
        End Select

        ' IsNewForm is written to each page directly rather than through Form.NewForm, so the
        ' container's own NewForm property stays False until it is set.
        For Each FormPage In Form.Pages.Values
            FormPage.FormID = FormID
            FormPage.ClientID = ClientID
            ' The back-reference lets a page reach the container that holds its sibling pages.
            FormPage.MultiPageForm = Form
            FormPage.NewForm = IsNewForm
        Next

        Return Form
    End Function

    ''' <summary>
    ''' Raised by CreateMultiPageForm for an unrecognised name; it adds no members to Exception.
    ''' </summary>
    Public Class InvalidFormType
        Inherits Exception
    End Class
End Module

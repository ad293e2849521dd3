''' <summary>
''' The base of the legacy ACORD forms: a page of numbered text boxes and check boxes (the
''' TextBox and Check control arrays of each page) laid out in a scrolling panel, filled in for
''' one client. The pages of one form make up a MultiPageForm, which loads and saves them together
''' as one form file in cloud storage (a tblSupplementals record owned by the client). Closing a
''' page asks to save and closes the other pages; Save As stores a new copy; Print sends the pages
''' through the print dialog to the VB6-style Printer.
''' </summary>
Public Class frmLegacyACORDForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Protected components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The scrolling panel that holds the form page.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The border drawn around the form page.
    ''' </summary>
    Public WithEvents shpBorder As System.Windows.Forms.Label

    ''' <summary>
    ''' The saved form's record (tblSupplementals.id); 0 until the form is first saved.
    ''' </summary>
    Public Property FormID As Integer
    Public Property ClientID As Integer
    ''' <summary>
    ''' The form type's name, stored as the saved form's ObjectName (e.g. "ACORD SR-22").
    ''' </summary>
    Public Property LongFormName As String = String.Empty
    ''' <summary>
    ''' True while the form has never been saved: the next save adds a new record.
    ''' </summary>
    Public Property NewForm As Boolean
    ''' <summary>
    ''' The page's block in the form file starts with two count lines.
    ''' </summary>
    Public Property WriteCount As Boolean = True
    ''' <summary>
    ''' The page's control arrays are numbered from 0; False when they start at 1.
    ''' </summary>
    Public Property ZeroBasedControlIndexes As Boolean = True
    ''' <summary>
    ''' The index of the text box that was last entered, which the pages highlight.
    ''' </summary>
    Public Property LastFocus As Integer
    ''' <summary>
    ''' Set on the other pages when their set closes them, so they close without asking to save.
    ''' </summary>
    Public Property ClosingForm As Boolean
    ''' <summary>
    ''' Set while the form is being sent by e-mail, so it closes without asking to save.
    ''' </summary>
    Public Property SendingInEmail As Boolean

    ''' <summary>
    ''' What PrintHandler scrolls into view in PrintingScrollingControl and focuses before the
    ''' print dialog opens, so the page prints from its top.
    ''' </summary>
    Public Property PrintingControlToView As System.Windows.Forms.Control
    Public Property PrintingFocusControl As System.Windows.Forms.Control
    Public Property PrintingScrollingControl As System.Windows.Forms.ScrollableControl

    Private _MultiPageForm As MultiPageForm

    ''' <summary>
    ''' The set of pages this page belongs to. A page opened on its own makes a set of itself.
    ''' </summary>
    Public Property MultiPageForm As MultiPageForm
        Get
            If _MultiPageForm Is Nothing Then
                _MultiPageForm = New Global.InsurancePro.MultiPageForm()
                _MultiPageForm.Pages.Add(1, Me)
            End If
            Return _MultiPageForm
        End Get
        Set(ByVal value As MultiPageForm)
            _MultiPageForm = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Fills the pages of this form from the saved form file of FormID.
    ''' </summary>
    Public Sub LoadSavedForm()
        MultiPageForm.LoadSavedForm(FormID)
    End Sub

    ''' <summary>
    ''' Saves every page of the form. A failed save is reported and gives False.
    ''' </summary>
    Private Function SavePages() As Boolean
        Try
            MultiPageForm.SaveForm()
            Return True
        Catch ex As Exception
            Logging.Log(ex.ToString)
            MsgBox("Error Saving Form!" & vbCrLf & ex.Message & vbCrLf & "Form Not Saved!", MsgBoxStyle.Critical, "Save Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Save As: stores the form as a new copy for the client, under a new description.
    ''' </summary>
    Public Sub SaveAsHandler(ByVal sender As Object, ByVal e As EventArgs)
        MultiPageForm.NewForm = True
        SavePages()
    End Sub

    Public Sub CloseClickHandler(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Prints the pages of the form, first page first, once the print dialog has chosen a
    ''' printer.
    ''' </summary>
    Public Sub PrintHandler(ByVal sender As Object, ByVal e As EventArgs)
        If PrintingScrollingControl IsNot Nothing AndAlso PrintingControlToView IsNot Nothing Then
            PrintingScrollingControl.ScrollControlIntoView(PrintingControlToView)
        End If
        If PrintingFocusControl IsNot Nothing Then PrintingFocusControl.Focus()
        frmPrtDlg.ShowDialog()

        'Wait for the dialog to give the main window back
        Do While Not frmMain.Enabled
            Application.DoEvents()
        Loop

        If Not PrintCancelled Then
            Dim OtherPages As New List(Of Form)
            For x As Integer = 2 To MultiPageForm.Pages.Count
                OtherPages.Add(MultiPageForm.Pages(x))
            Next
            Dim FirstPage As Form = MultiPageForm.Pages(1)
            PrintAccFormList(FirstPage, OtherPages, False, False)
        End If
    End Sub

    Private Sub frmLegacyACORDForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FormClosingHandler(sender, e)
    End Sub

    ''' <summary>
    ''' Asks whether to save the form (Cancel keeps it open, as does a failed save), then closes
    ''' the other pages of the form. Pages closed by their set, or while the form is sent by
    ''' e-mail, close without asking.
    ''' </summary>
    Protected Overridable Sub FormClosingHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If ClosingForm OrElse SendingInEmail Then Exit Sub

        Select Case MsgBox("Do you want to save this form?", MsgBoxStyle.YesNoCancel, "Save Form")
            Case MsgBoxResult.Cancel
                e.Cancel = True
                Exit Sub
            Case MsgBoxResult.Yes
                If Not SavePages() Then
                    e.Cancel = True
                    Exit Sub
                End If
        End Select

        MultiPageForm.CloseForms(Me)
    End Sub

    ''' <summary>
    ''' True when the label array has a label at index.
    ''' </summary>
    Public Function LabelIndexExists(ByVal labels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray, ByVal index As Integer) As Boolean
        Return labels(CShort(index)) IsNot Nothing
    End Function
End Class

Partial Friend Class RichTextBoxPrintCtrl
    Inherits System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Adds no child controls; InitializeComponent only creates the component container.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class

Partial Class PdfViewer
    Inherits Control

    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor. 
    ''' </summary> 
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        ' 
        ' PdfViewer 
        ' 
        Me.Text = "m"
        Me.ResumeLayout(False)

    End Sub

End Class

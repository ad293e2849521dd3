' Stand-in for DTI.ImageMan.Twain (TwainControl): a TWAIN source whose pages come from ScannerFolder, one per ScanPage call.
Namespace DTI.ImageMan.Twain

    Public Enum ReturnCode
        Success
        Cancel
    End Enum

    Public Enum UserInterfaces
        ShowAllControls
    End Enum

    Public Class TwainError
        Public Property ReturnCode As ReturnCode
    End Class

    Public Class SourceCollection
        Public ReadOnly Property Count As Integer
            Get
                Return If(ScannerFolder.DeviceAttached(), 1, 0)
            End Get
        End Property
    End Class

    Public Class TwainControl
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private m_Pages As List(Of String)
        Private m_NextPage As Integer

        Public Property RegistrationKey As String
        Public Property AppName As String
        ''' <summary>Most pages one source session gives; -1 for no limit.</summary>
        Public Property MaxPages As Integer = -1
        Public Property ShowIndicators As Boolean
        Public Property UserInterface As UserInterfaces
        Public ReadOnly Property LastError As New TwainError
        Public ReadOnly Property Sources As New SourceCollection

        ''' <summary>Picks the one source; with none attached the choice ends as a cancel.</summary>
        Public Sub SelectScanner()
            LastError.ReturnCode = If(Sources.Count > 0, ReturnCode.Success, ReturnCode.Cancel)
        End Sub

        ''' <summary>The next page, or Nothing when the folder (or MaxPages) is used up.</summary>
        Public Function ScanPage() As Image
            If m_Pages Is Nothing Then
                m_Pages = ScannerFolder.PageFiles()
                m_NextPage = 0
            End If
            If m_NextPage >= m_Pages.Count OrElse (MaxPages > 0 AndAlso m_NextPage >= MaxPages) Then Return Nothing
            m_NextPage += 1
            Return ScannerFolder.LoadPage(m_Pages(m_NextPage - 1))
        End Function

        ''' <summary>Ends the session; the next ScanPage starts again from the first page.</summary>
        Public Sub CloseSource()
            m_Pages = Nothing
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

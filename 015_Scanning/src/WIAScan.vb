Option Explicit On
Option Strict On

Imports System.Runtime.InteropServices

''' <summary>
''' The WIA scan itself, called by Utility.BeginScan when WIA is chosen.
''' </summary>
Partial Public Class WIA

  Private Const wiaFormatBMP As String = "{B96B3CAB-0728-11D3-9D7B-0000F81EF32E}"

  ''' <summary>
  ''' Scans with the device SelectScanner picked into temp BMP files, one per page, and saves them
  ''' as one PDF through Utility.CompressAndSaveScan. Resolution, intent (from PixelType) and
  ''' photometric interpretation (from InvertColors) are set on the scanning item first. With
  ''' UseADF pages are taken while the device reports the feeder ready; a flatbed gives one page,
  ''' and more while the user answers Yes when ScanningMultiplePages is set. Returns False with no
  ''' device, no page or a WIA error; an empty feeder after the first page just ends the job.
  ''' </summary>
  Public Shared Function ScanToPDF(ByVal strFileName As String) As Boolean
    SelectScanner(False)
    If m_oScanner Is Nothing Then Return False
    Dim acquiredImages As New List(Of String)
    Try
      Dim item As Global.WIA.Item = m_oScanner.Items(1)
      SetProperty(item.Properties, WiaItemPropertyIDs.HorizontalResolutionDPI, m_iResolution)
      SetProperty(item.Properties, WiaItemPropertyIDs.VerticalResolutionDPI, m_iResolution)
      Select Case m_ePixelType
        Case Utility.PixelType.BW
          SetProperty(item.Properties, WiaItemPropertyIDs.CurrentIntent, CurrentIntent.ImageTypeText)
        Case Utility.PixelType.Grayscale
          SetProperty(item.Properties, WiaItemPropertyIDs.CurrentIntent, CurrentIntent.ImageTypeGrayscale)
        Case Else
          SetProperty(item.Properties, WiaItemPropertyIDs.CurrentIntent, CurrentIntent.ImageTypeColor)
      End Select
      m_bIntentSet = True
      SetProperty(item.Properties, WiaItemPropertyIDs.PhotometricInterpretation, If(m_bInvertColors, PhotometricInterpretation.White_Is_1_Black_Is_0, PhotometricInterpretation.White_Is_0_Black_Is_1))
      m_bPromptUserForPages = m_bUseFlatBed AndAlso m_bScanningMultiplePages
      Do
        Dim img As Global.WIA.ImageFile = CType(item.Transfer(wiaFormatBMP), Global.WIA.ImageFile)
        Dim tempFile As String = IO.Path.GetTempFileName()
        ' WIA will not write over an existing file.
        IO.File.Delete(tempFile)
        img.SaveFile(tempFile)
        acquiredImages.Add(tempFile)
        ReadDocumentHandlingStatus()
      Loop While MorePages()
    Catch ex As COMException
      If Not (ex.ErrorCode = WIACOMErrorCode.WIA_ERROR_PAPER_EMPTY AndAlso acquiredImages.Count > 0) Then
        Utility.WriteToDebugFile(ex.ToString)
        MessageBox.Show(GetErrorMessage(CType(ex.ErrorCode, WIACOMErrorCode)), "Scanning Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
      End If
    End Try
    Try
      Utility.CompressAndSaveScan(strFileName, acquiredImages, "application/pdf")
    Catch ex As Exception
      Utility.WriteToDebugFile(ex.ToString)
      MessageBox.Show(ex.Message, "Scanning Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Return False
    End Try
    Return True
  End Function

  Private Shared Function MorePages() As Boolean
    If m_bUseADF Then Return m_bFeederReady
    If m_bPromptUserForPages Then
      Return MessageBox.Show("Do you have any more pages to append to this document?", "Multi-page Flatbed Scanning", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
    End If
    Return False
  End Function

  Private Shared Sub ReadDocumentHandlingStatus()
    Dim status As Integer = 0
    For Each p As Global.WIA.Property In m_oScanner.Properties
      If p.PropertyID = WiaDevicePropertyIDs.DocumentHandlingStatus Then status = CInt(p.Value)
    Next
    m_bFeederReady = FlagIsSet(status, DocumentHandlingStatus.FeederReady)
    m_bFlatbedReady = FlagIsSet(status, DocumentHandlingStatus.FlatbedReady)
    m_bDuplexerReady = FlagIsSet(status, DocumentHandlingStatus.DuplexerReady)
  End Sub

  ''' <summary>
  ''' Sets the property with this ID; a device without it is left as it is.
  ''' </summary>
  Private Shared Sub SetProperty(ByVal props As Global.WIA.Properties, ByVal id As Integer, ByVal value As Object)
    For Each p As Global.WIA.Property In props
      If p.PropertyID = id Then p.Value = value
    Next
  End Sub

End Class

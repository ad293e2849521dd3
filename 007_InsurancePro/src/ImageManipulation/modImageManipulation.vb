' Converts images to Base64, to a thresholded grayscale, or to a new size. Grayscale and resize
' take the image ByRef, dispose the caller's original and hand back a clone, so no other reference
' to the old image should be used afterwards. Base64 encoding leaves the image as it is. Each
' method returns early when given Nothing.
Imports System
Imports System.Text
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Namespace ImageManipulation
Module modImageManipulation

    Public Function ConvertToBase64(ByRef img As Image) As String
        If img Is Nothing Then
            Return String.Empty
        End If
        Using ms As New System.IO.MemoryStream
            ' Always encoded as JPEG, whatever the source format; ToArray still works after Close
            ' on a MemoryStream.
            img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            ms.Close()
            Return System.Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

    Public Sub ConvertToGrayScale(ByRef img As Image)
        If img Is Nothing Then
            Exit Sub
        End If
        Dim colorPix As Color = New Color()
        Dim total As Integer = 0


        Using bmpimg As New Bitmap(img)

            For i As Integer = 0 To img.Height - 1
                For j As Integer = 0 To img.Width - 1
                    colorPix = bmpimg.GetPixel(j, i)  ' take individual pixel one by one
                    ' Averages the three channels, then thresholds: 0 to 96 becomes black, 196 to
                    ' 255 becomes white, and values in between are multiplied by 1.75 and capped
                    ' at 255. Example: RGB 120, 140, 160 averages 140 and becomes gray 245.
                    total = (CInt(colorPix.R) + colorPix.G + colorPix.B) \ 3 ' add all components and divide by 3 to get average greyscale value
                    Select Case total
                        Case 0 To 96
                            total = Math.Min(CInt(total \ 3), 255)
                            bmpimg.SetPixel(j, i, Color.Black)
                        Case 196 To 255
                            bmpimg.SetPixel(j, i, Color.White)
                        Case Else
                            total = Math.Min(CInt(total * 1.75), 255)
                            bmpimg.SetPixel(j, i, Color.FromArgb(total, total, total))      ' set that pixel to the new greyscape pixel
                    End Select

                Next
            Next
            img.Dispose()
            ' The clone is taken before the Using block disposes the working bitmap, so the caller
            ' gets a live copy.
            img = bmpimg.Clone
        End Using
    End Sub

    Public Sub ResizeImage(ByRef img As Image, ByVal width As Integer, ByVal height As Integer)
        If img Is Nothing Then
            Exit Sub
        End If
        ' Stretches to exactly width by height without keeping the aspect ratio.
        Using b As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(b)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(img, 0, 0, width, height)
            End Using
            img.Dispose()
            img = b.Clone
        End Using
    End Sub

End Module
End Namespace

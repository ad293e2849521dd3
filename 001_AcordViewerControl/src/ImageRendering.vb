Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Xml
Imports System.Drawing.Imaging


Module ImageRendering

    ''' <summary>
    ''' Any failure, such as the label having no image, is caught and shown in a message box. In
    ''' that case the label keeps its current image.
    ''' </summary>
    Public Sub SetImage(lbl As Label)

        Try
            Dim originalImage As New System.Drawing.Bitmap(lbl.Image)

            ' the method GenerateImageDimensions checks to see if the rectangle size of the 
            ' extension cell in the acord form XML can contain the image inside of it without any
            ' problems with aspect ratio. the method accounts for both landscape and portrait images
            ' and compensates for the destination size to match the original image contained in the XAF.
            Dim newBitmapSize As Size = GenerateImageDimensions(originalImage.Width, originalImage.Height - 2, lbl.Width, lbl.Height)

            ' set new resized bitmap size equal to the image we grabbed from the label
            Dim resizedBitmap As Bitmap = New Bitmap(newBitmapSize.Width, newBitmapSize.Height)

            ' create the graphics object for the bitmap
            Dim graph As Graphics
            graph = Graphics.FromImage(resizedBitmap)

            ' Bicubic interpolation keeps the downscaled image smooth. This step must come before
            ' DrawImage to take effect.
            graph.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            ' draw our resized image into the bitmap
            graph.DrawImage(originalImage, 0, 0, resizedBitmap.Width, resizedBitmap.Height)

            ' set label's image to the newly resized bitmap
            lbl.image = resizedBitmap

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' This method checks the current width and height of the image and the current width and height
    ''' of the extension cell and returns a new rectangle size that checks for aspect ratio against
    ''' landscape and portrait images. the method checks if the image is larger than the cell in both
    ''' dimensions and sets a percentage factor to the height and width and multiplies both of the curr
    ''' width and height properties. at the end of the method, the new rectangle is returned with the 
    ''' same aspect ratio as before but smaller in dimensions so that it can fit inside of the cell.
    ''' </summary>
    ''' <param name="currW">Current image width provided by the property of the image (Width, Height)</param>
    ''' <param name="currH">Current image height provided by the property of the image (Width, Height)</param>
    ''' <param name="destW">Width of the rectangle as defined in the XAF</param>
    ''' <param name="destH">Height of the rectangle as defined in the XAF</param>
    ''' <returns>Returns a resized rectangle factored to the aspect ratio of the image
    ''' but smaller or the same size as the cell that it is targeted for insertion into.
    ''' </returns>
    ''' <remarks>Returns the newly factored rectangle to be used by the SetImage sub.</remarks>
    Public Function GenerateImageDimensions(currW As Int32, currH As Int32, destW As Int32, destH As Int32) As Size

        ' factor is the percent that will be used to factor the current width and height
        Dim factor As Double = 0

        ' establish the proper orientation of the rect or image. portrait is higher than normal
        ' landscape is wider than normal rectangle
        Dim orientation As String = (If((currH > currW), "portrait", "landscape"))

        ' check if the orientation is either LandScape or Portrait and handle accordingly
        Select Case (orientation.ToLower())
            ' Both branches choose the factor the same way, by comparing only the cell's sides.
            ' For example, a 100x200 image in a 50x150 cell uses 50/100, giving 50x100.
            Case "portrait"
                ' check if the portrait image destination height is higher than destination width of the rect
                If (destH > destW) Then
                    factor = (destW / currW)
                Else
                    factor = (destH / currH)
                End If

                Exit Select
            Case "landscape"
                ' check the destWidth. if it is bigger than the destHeight
                If (destH > destW) Then
                    ' For example, a 200x100 image in a 100x40 cell uses 40/100, giving 80x40.
                    factor = (destW / currW)
                Else
                    factor = (destH / currH)
                End If

                Exit Select
        End Select

        ' sets the ratio of the current image to the destination image rect defined by the XAF.
        Dim newSize As Size
        ' CInt rounds halves to even. A zero current size makes the factor infinite, and CInt then
        ' throws an OverflowException.
        newSize = New Size(CInt(currW * factor), CInt(currH * factor))

        Return newSize

    End Function

End Module

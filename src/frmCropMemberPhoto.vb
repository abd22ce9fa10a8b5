Imports System.IO
Imports System.Net
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class frmCropMemberPhoto

    ''' <summary>
    ''' These values are read once, when the form is created.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend ApplicationPath As String = Application.StartupPath

    Friend ImageSizeHeight As Integer
    Friend ImageSizeWidth As Integer
    Friend ImageAspectRatio As Decimal

    Friend cropX As Integer
    Friend cropY As Integer

    Friend cropWidth As Integer
    Friend cropHeight As Integer

    Friend oCropX As Integer
    Friend oCropY As Integer

    Friend cropBitmap As System.Drawing.Bitmap
    Friend tmppoint As Point
    Friend cropPen As Pen
    Friend cropPenSize As Integer = 1
    Friend cropDashStyle As DashStyle = DashStyle.Solid
    Friend cropPenColor As Color = Color.Yellow

    Friend NewImageFileName As String
    Friend NewImageFilePath As String

    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW

    Private Sub frmCropMemberPhoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim SelectedImage As String = frmUpdateImage.SelectedImage
            If IO.File.Exists(SelectedImage) Then
                ' Each box gets its own loaded copy of the file, so cropping the preview leaves
                ' the source image intact.
                cropPictureBox.Image = Image.FromFile(SelectedImage)
                PreviewPictureBox.Image = Image.FromFile(SelectedImage)
                ImageSizeHeight = PreviewPictureBox.Image.Size.Height
                ImageSizeWidth = PreviewPictureBox.Image.Size.Width
                ' The ratio is height over width, so 600 / 800 gives 0.75. The crop on mouse up
                ' uses it to narrow or widen the selection.
                ImageAspectRatio = ImageSizeHeight / ImageSizeWidth
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Photo Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cropPictureBox_MouseDown(sender As Object, e As MouseEventArgs) Handles cropPictureBox.MouseDown
        Try

            If e.Button = Windows.Forms.MouseButtons.Left Then
                cropX = e.X
                cropY = e.Y
                cropPen = New Pen(cropPenColor, cropPenSize)
                cropPen.DashStyle = Drawing2D.DashStyle.DashDotDot
                Me.Cursor = Cursors.Cross
            End If

            ' The selection rectangle is drawn straight onto the control rather than in Paint, so
            ' a repaint clears the previous box.
            cropPictureBox.Refresh()

        Catch
        End Try
    End Sub

    Private Sub cropPictureBox_MouseMove(sender As Object, e As MouseEventArgs) Handles cropPictureBox.MouseMove
        Try
            ' if image is not set, exit sub
            If cropPictureBox.Image Is Nothing Then Exit Sub

            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' set cropping selection width and height
                ' by subtracting the x & y coordinates
                cropWidth = e.X - cropX
                cropHeight = e.Y - cropY

                ' draw cropping rectangle selection
                cropPictureBox.CreateGraphics.DrawRectangle(cropPen, cropX, cropY, cropWidth, cropHeight)
                ' refresh
                cropPictureBox.Refresh()
            End If


        Catch ex As Exception
            If Err.Number = 5 Then
                ' cropping image procedre does not like to be sized with only a width or height of zero, 
                ' but when we move the cursor slowly, the mouseMove event fires the first time and gets these
                ' values as zero, so we'll just ignore the invalid procedure call error by exiting the sub.
                Exit Sub
            End If
        End Try
    End Sub

    Private Sub cropPictureBox_MouseUp(sender As Object, e As MouseEventArgs) Handles cropPictureBox.MouseUp
        Try
            ' give the user back his cursor
            Me.Cursor = Cursors.Default

            ' don't draw rectangle if it is too small
            If (cropWidth < 10 And cropHeight < 10) Then Exit Sub

            ' The selection is squared to its longer side before the aspect scaling.
            If cropWidth < cropHeight Then

                cropWidth = cropHeight
            Else

                cropHeight = cropWidth
            End If
            ' The box is first made square, then its width is scaled by height/width of the photo.
            ' For example, a 200 by 200 box on an 800 wide, 600 high photo becomes 150 wide and
            ' 200 high, rounded to a whole pixel.
            cropWidth = cropWidth * ImageAspectRatio

            ' create cropping rectangle
            Dim cropRectangle As New Rectangle(cropX, cropY, cropWidth, cropHeight)

            ' set a graphics class to cut out the portion
            ' of the image we want to use
            Dim g As Graphics
            ' Mouse coordinates are in picture box pixels, so the photo is first resampled to the
            ' box size (432 by 432). That lets the crop rectangle index it directly.
            Dim tmpImage As New Bitmap(cropPictureBox.Image, cropPictureBox.Width, cropPictureBox.Height)
            cropBitmap = New Bitmap(cropWidth, cropHeight)
            g = Graphics.FromImage(cropBitmap)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.PixelOffsetMode = PixelOffsetMode.HighQuality
            g.CompositingQuality = CompositingQuality.HighQuality
            ' draw the resulting cropped image
            g.DrawImage(tmpImage, 0, 0, cropRectangle, GraphicsUnit.Pixel)

            ' set cropped portion to PreviewPictureBox
            PreviewPictureBox.Image = cropBitmap

        Catch

        End Try
    End Sub

    Private Sub RotateImageButton_Click(sender As Object, e As EventArgs) Handles RotateImageButton.Click
        Try
            cropPictureBox.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            cropPictureBox.Refresh()
            ' After this line the preview and the crop box share one Image object rather than
            ' holding copies.
            PreviewPictureBox.Image = cropPictureBox.Image
            PreviewPictureBox.Refresh()
            ImageSizeHeight = PreviewPictureBox.Image.Size.Height
            ImageSizeWidth = PreviewPictureBox.Image.Size.Width
            ImageAspectRatio = ImageSizeHeight / ImageSizeWidth
        Catch

        End Try
    End Sub

    Private Sub UndoButton_Click(sender As Object, e As EventArgs) Handles UndoButton.Click
        Try
            ' Rotation changes the crop box image in place, so the restored original keeps any
            ' rotation.
            PreviewPictureBox.Image = cropPictureBox.Image
            PreviewPictureBox.Refresh()
        Catch

        End Try
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Try
            ' Generate Picture file name
            Dim MemberID As String = frmMembers.MemberIDTextBox1.Text
            ' For customer 12 and member 345 this gives pic12_MID345.jpg. The same name is used on
            ' the server.
            NewImageFileName = "pic" & GlobalCustomerID & "_MID" & MemberID & ".jpg"
            NewImageFilePath = IO.Path.Combine(ApplicationPath, "Photos", NewImageFileName)

            ' If a photo file exists delete it
            If IO.File.Exists(NewImageFilePath) Then
                IO.File.Delete(NewImageFilePath)
            End If

            ' Create Image and Bitmap and rectangle
            Dim newImage As Image = PreviewPictureBox.Image
            ' The saved photo is always 255 by 225, whatever shape the preview has. A 150 by 200
            ' crop is stretched to fit.
            Dim newBitmap As New Bitmap(255, 225)
            Dim rectImage As New Rectangle(0, 0, newBitmap.Width, newBitmap.Height)

            ' Create Graphics context
            Dim imageGraphics As Graphics = Graphics.FromImage(newBitmap)

            ' Draw the image image
            imageGraphics.SmoothingMode = SmoothingMode.HighQuality
            imageGraphics.CompositingQuality = CompositingQuality.HighQuality
            imageGraphics.InterpolationMode = InterpolationMode.High
            imageGraphics.DrawImage(newImage, rectImage, 0, 0, newImage.Width, newImage.Height, GraphicsUnit.Pixel)

            Dim imageCodecInfo() As ImageCodecInfo = System.Drawing.Imaging.ImageCodecInfo.GetImageEncoders()
            Dim imageEncoder As ImageCodecInfo = Nothing
            Dim myCount As Integer = 0
            For myCount = 0 To imageCodecInfo.Length - 1

                ' If no encoder reports "JPEG", imageEncoder stays Nothing when it reaches the
                ' save call.
                If imageCodecInfo(myCount).FormatDescription.Equals("JPEG") Then

                    imageEncoder = imageCodecInfo(myCount)
                    Exit For

                End If

            Next

            ' Create an encoder parameter array.
            Dim myEncoder As System.Drawing.Imaging.Encoder

            Dim myEncoderParameters As EncoderParameters
            myEncoder = Encoder.Quality
            myEncoderParameters = New EncoderParameters(1)

            ' Save the image with a quality level of 60 (0 = low, 100 = best)
            Dim myEncoderParameter As New EncoderParameter(myEncoder, 60&)
            myEncoderParameters.Param(0) = myEncoderParameter

            ' The file must be written before the upload, because the upload reads these saved
            ' bytes back from disk.
            newBitmap.Save(NewImageFilePath, imageEncoder, myEncoderParameters)

            newBitmap.Dispose()
            ' newImage is the image the preview (and, after a rotate, the crop box) still shows until
            ' the form closes; disposing it here made any repaint before the close fail, e.g. behind
            ' the upload error message below.

            '  SET FTP URL ****************************************************************************************************

            Try
                Dim request As FtpWebRequest = CType(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/images/" & NewImageFileName), FtpWebRequest)
                ' This setting applies to the whole process. It must be set before
                ' GetRequestStream opens the connection.
                System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
                request.EnableSsl = True
                request.Credentials = New NetworkCredential(ftpUser, ftpPW)
                request.Method = WebRequestMethods.Ftp.UploadFile
                Dim sourceStream As Stream
                Dim fileContents() As Byte = System.IO.File.ReadAllBytes(NewImageFilePath)
                sourceStream = request.GetRequestStream
                sourceStream.Write(fileContents, 0, fileContents.Length)
                sourceStream.Close()
                sourceStream.Dispose()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "FTP Upload Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' *************************************************************************************************************************


            If frmMembers.IsHandleCreated Then
                frmMembers.LoadPhoto()
            End If

            If frmUpdateImage.IsHandleCreated Then
                ' Mono ignores Close on a form that this modal dialog disables; a dialog result ends its ShowDialog on both.
                frmUpdateImage.DialogResult = DialogResult.Cancel
                frmUpdateImage.Close()
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

' Shows a live webcam feed in pcbnow, freezes a frame into crobPictureBox and pcbpreview on
' capture, and lets the user drag a rectangle on crobPictureBox to crop it. MouseDown records the
' anchor corner and pen, MouseMove redraws the dashed outline, and MouseUp copies that region into
' cropBitmap, which becomes the preview. Save hands the preview image to registration, stops the
' camera and closes the form. The camera object web is created on Load and is used by Start, Stop
' and closing.
Imports WebCam_Capture
Public Class camform
    Dim web As WebCam
    Dim tempCnt As Boolean
    Dim bm_dest As Bitmap
    Dim bm_source As Bitmap
    Dim i As Int16 = 0

    'myproperties
    Dim cropX As Integer
    Dim cropY As Integer
    Dim cropWidth As Integer
    Dim cropHeight As Integer
    Dim oCropX As Integer
    Dim oCropY As Integer
    ''' <summary>
    ''' Holds the crop currently shown in pcbpreview; each new crop replaces it, and the previous
    ''' bitmap is disposed only after the preview points at the new one.
    ''' </summary>
    Dim cropBitmap As Bitmap

    Public cropPen As Pen
    Public cropPenSize As Integer = 2
    Public cropDashStyle As System.Drawing.Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
    Public cropPenColor As System.Drawing.Color = Drawing.Color.Black
    Dim tmppoint As Point

    Private Sub crobPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles crobPictureBox.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The press point becomes the fixed corner, and the size is reset to zero so a
                ' click without a drag yields no crop.
                cropX = e.X
                cropY = e.Y
                cropWidth = 0
                cropHeight = 0
                ' Each drag gets a new pen built from cropPenColor and cropPenSize, and the
                ' previous pen is disposed first.
                If cropPen IsNot Nothing Then cropPen.Dispose()
                cropPen = New Pen(cropPenColor, cropPenSize)
                cropPen.DashStyle = Drawing2D.DashStyle.DashDotDot
                Me.Cursor = Cursors.Cross
            End If
            Me.crobPictureBox.Refresh()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub crobPictureBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles crobPictureBox.MouseMove
        Try
            If Me.crobPictureBox.Image Is Nothing Then Exit Sub  'if we haven't got an image to handle, don't do anything

            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Refresh erases the last outline, because the rectangle is drawn straight onto
                ' the control surface and is not kept across repaints.
                crobPictureBox.Refresh()
                ' Width and height are signed offsets from the anchor: anchor (50,40) with the
                ' pointer at (30,60) gives width -20 and height 20.
                cropWidth = e.X - cropX
                cropHeight = e.Y - cropY
                Using g As Graphics = crobPictureBox.CreateGraphics
                    g.DrawRectangle(cropPen, cropX, cropY, cropWidth, cropHeight)
                End Using
            End If

        Catch ex As Exception
            If Err.Number = 5 Then
                Exit Sub
            End If

        End Try
    End Sub
    Private Sub crobPictureBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles crobPictureBox.MouseUp
        Try
            Me.Cursor = Cursors.Default
            Try
                Dim cropRect As New Rectangle(cropX, cropY, cropWidth, cropHeight)
                ' A width below 1 ends here; any other size the Bitmap constructor rejects is
                ' caught by the inner Catch.
                If cropWidth < 1 Then Exit Sub 'if no cropped area, don't try to crop
                ' The image is rescaled to the control's size so the mouse coordinates, which are
                ' in control pixels, address the same pixels here; for a 640x480 frame in a
                ' 320x240 box, the crop samples the half-size copy.
                Dim ori_Image As New Bitmap(Me.crobPictureBox.Image, crobPictureBox.Width, crobPictureBox.Height)
                Dim oldCrop As Bitmap = cropBitmap
                cropBitmap = New Bitmap(cropWidth, cropHeight)
                Dim cropGraphic As Graphics = System.Drawing.Graphics.FromImage(cropBitmap)
                cropGraphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                cropGraphic.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                cropGraphic.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                ' Copies the cropRect region of the rescaled image to the top-left of cropBitmap
                ' at 1:1.
                cropGraphic.DrawImage(ori_Image, 0, 0, cropRect, GraphicsUnit.Pixel)
                cropGraphic.Dispose()
                ori_Image.Dispose()
                Me.pcbpreview.Image = cropBitmap
                If oldCrop IsNot Nothing Then oldCrop.Dispose()
            Catch ex As Exception
                'No image
            End Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub camform_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs however the form closes, whether by Escape, Save or the close box.
        web.Stop()
    End Sub

    Private Sub admission_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
        Me.KeyPreview = True
    End Sub

    Private Sub admission_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        web = New WebCam()
        ' Binds the camera to pcbnow, where frames appear once Start is called.
        web.InitializeWebCam(pcbnow)
    End Sub

    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstart.Click
        web.Start()
        web.Start()
    End Sub

    Private Sub bntCapture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCapture.Click
        ' Both boxes receive the same Image reference that pcbnow holds at that moment, so the
        ' frozen frame is the one showing when the button is pressed.
        crobPictureBox.Image = pcbnow.Image
        pcbpreview.Image = pcbnow.Image
    End Sub

    Private Sub bntSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntSave.Click
        ' Passes the preview, either the last crop or the whole captured frame, to registration
        ' and sets its cam field to 1.
        registration.picture1photo.Image = pcbpreview.Image
        web.Stop()
        registration.cam = 1
        Me.Close()
    End Sub

End Class

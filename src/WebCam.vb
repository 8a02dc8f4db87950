Imports WebCam_Capture
''' <summary>
''' Live camera view for camform: each frame the camera captures is put in the PictureBox given to
''' InitializeWebCam.
''' </summary>
Public Class WebCam
    Private webcam As WebCamCapture
    Private _FrameImage As System.Windows.Forms.PictureBox
    Private CaptureMilliseconds As Integer = 30

    Public Sub InitializeWebCam(ByRef ImageControl As System.Windows.Forms.PictureBox)
        webcam = New WebCamCapture()
        webcam.FrameNumber = 0
        webcam.TimeToCapture_milliseconds = CaptureMilliseconds
        AddHandler webcam.ImageCaptured, AddressOf webcam_ImageCaptured
        _FrameImage = ImageControl
    End Sub

    Private Sub webcam_ImageCaptured(ByVal source As Object, ByVal e As WebcamEventArgs)
        _FrameImage.Image = e.WebCamImage
    End Sub

    Public Sub Start()
        webcam.TimeToCapture_milliseconds = CaptureMilliseconds
        webcam.Start(0)
    End Sub

    Public Sub [Stop]()
        webcam.Stop()
    End Sub

End Class

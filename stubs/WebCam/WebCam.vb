' Stands in for WebCam_Capture, a library that hands on the frames of a camera, a device that
' isn't here. Start delivers one blank frame (a camera that shows nothing), so camform's live view,
' capture, crop and save run on it; with no device running, Stop has nothing to end.
Imports System.Drawing

Namespace WebCam_Capture

    Public Class WebcamEventArgs
        Inherits EventArgs
        Public Property WebCamImage As Image
    End Class

    Public Delegate Sub WebCamEventHandler(source As Object, e As WebcamEventArgs)

    Public Class WebCamCapture
        Public Property TimeToCapture_milliseconds As Integer
        Public Property FrameNumber As ULong
        Public Event ImageCaptured As WebCamEventHandler

        Public Sub Start(FrameNum As ULong)
            FrameNumber = FrameNum + 1UL
            Dim frame As New Bitmap(640, 480)
            Using g = Graphics.FromImage(frame)
                g.Clear(Color.Gray)
            End Using
            RaiseEvent ImageCaptured(Me, New WebcamEventArgs With {.WebCamImage = frame})
        End Sub

        Public Sub [Stop]()
        End Sub
    End Class

End Namespace

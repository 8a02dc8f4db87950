Public Class opdbillreport

End Class

''' <summary>The three index charts that cCalvaZa.GetDapanImgThreads fetches (urlSh, urlSz, urlShSz).</summary>
Public Class frmDapan

    Private WithEvents calvaZa As New cCalvaZa

    Private Sub frmDapan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        calvaZa.GetDapanImgThreads()
    End Sub

    ' Raised on the worker thread: the pictures are set on the UI thread.
    Private Sub calvaZa_GetDapanImgComplete(ByVal img() As System.Drawing.Bitmap) Handles calvaZa.GetDapanImgComplete
        RunOnUI(Me, New MethodInvoker(Sub()
                                          picSh.Image = img(0)
                                          picSz.Image = img(1)
                                          picShSz.Image = img(2)
                                      End Sub))
    End Sub
End Class

''' <summary>
''' A small Windows Forms dialog: OK closes it, and More passes a fixed web address to OpenUrl.
''' </summary>
Public Class frmHarry
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


#End Region

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub MoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreButton.Click
        ' The address is hard-coded, so changing the target means editing this call.
        OpenUrl("http://photos.example/album")
    End Sub

End Class

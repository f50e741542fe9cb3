' Stand-in for the Internet Explorer control (no COM here): keeps the URL it was sent to and shows
' it as text.
Namespace AxSHDocVw

    Public Class AxWebBrowser
        Inherits Label
        Implements ComponentModel.ISupportInitialize

        Public OcxState As AxHost.State
        Public ContainingControl As ContainerControl

        Public Sub Navigate(ByVal url As String)
            Text = url
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

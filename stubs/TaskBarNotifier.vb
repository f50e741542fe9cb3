' Stand-in for the TaskBarNotifier popup (outside code that can't be had here): a small window at the
' bottom right of the screen that shows a title and a message and closes by itself.
Public Class TaskBarNotifier
    Inherits Form

    Private WithEvents closeTimer As New Timer
    Private lblTitle As New Label
    Private lblContent As New Label

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        TopMost = True
        StartPosition = FormStartPosition.Manual
        Size = New Size(200, 120)
        lblTitle.Dock = DockStyle.Top
        lblTitle.Font = New Font(Font, FontStyle.Bold)
        lblContent.Dock = DockStyle.Fill
        Controls.Add(lblContent)
        Controls.Add(lblTitle)
    End Sub

    Public Overloads Sub Show(ByVal title As String, ByVal content As String, ByVal timeToStay As Integer)
        lblTitle.Text = title
        lblContent.Text = content
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Location = New Point(area.Right - Width, area.Bottom - Height)
        closeTimer.Interval = timeToStay
        closeTimer.Start()
        Show()
    End Sub

    Private Sub closeTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closeTimer.Tick
        closeTimer.Stop()
        Close()
    End Sub

End Class

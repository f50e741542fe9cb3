<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDapan
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents picSh As System.Windows.Forms.PictureBox
    Friend WithEvents picSz As System.Windows.Forms.PictureBox
    Friend WithEvents picShSz As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picSh = New System.Windows.Forms.PictureBox
        Me.picSz = New System.Windows.Forms.PictureBox
        Me.picShSz = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        Me.picSh.Location = New System.Drawing.Point(0, 0)
        Me.picSh.Size = New System.Drawing.Size(545, 300)
        Me.picSz.Location = New System.Drawing.Point(0, 300)
        Me.picSz.Size = New System.Drawing.Size(545, 300)
        Me.picShSz.Location = New System.Drawing.Point(545, 0)
        Me.picShSz.Size = New System.Drawing.Size(545, 300)
        Me.ClientSize = New System.Drawing.Size(1090, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.picSh, Me.picSz, Me.picShSz})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmDapan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "大盘"
        Me.ResumeLayout(False)
    End Sub

End Class

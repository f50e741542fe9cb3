''' <summary>
''' Status window where each method sets the label text, then processes pending window messages so
''' the new text paints at once.
''' </summary>
Public Class frmStatus

    Public Sub New()
        MyBase.New()

        '该调用是Windows窗体设计器所必需的。
        InitializeComponent()
    End Sub

    Overloads Sub Show(ByVal Message As String)
        Me.lblStatus.Text = Message
        Me.Show()
        Application.DoEvents()
    End Sub
    Overloads Sub ShowDialog(ByVal Message As String)
        Me.lblStatus.Text = Message
        ' This modal call blocks, so DoEvents below runs only after the dialog closes.
        Me.ShowDialog()
        Application.DoEvents()
    End Sub
    Sub ShowMessage(ByVal Message As String)
        Me.lblStatus.Text = Message
        Application.DoEvents()
    End Sub
End Class

''' <summary>
''' A Windows Forms window whose constructor initializes the base Form, then calls
''' InitializeComponent.
''' </summary>
Public Class frmMain2
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

End Class

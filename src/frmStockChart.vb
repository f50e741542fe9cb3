''' <summary>
''' Designer-built form whose only code is the constructor calling InitializeComponent.
''' </summary>
Public Class frmStockChart

    Public Sub New()
        MyBase.New()

        '该调用是Windows窗体设计器所必需的。
        InitializeComponent()
    End Sub

End Class

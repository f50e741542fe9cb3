<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdit
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCostPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtCount As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCostPrice = New System.Windows.Forms.TextBox
        Me.txtCount = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Size = New System.Drawing.Size(56, 23)
        Me.Label8.Text = "成本价格"
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.Text = "购入股数"
        Me.txtCostPrice.Location = New System.Drawing.Point(72, 8)
        Me.txtCostPrice.Size = New System.Drawing.Size(80, 21)
        Me.txtCount.Location = New System.Drawing.Point(72, 40)
        Me.txtCount.Size = New System.Drawing.Size(80, 21)
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Location = New System.Drawing.Point(64, 72)
        Me.btnOK.Size = New System.Drawing.Size(40, 24)
        Me.btnOK.Text = "确定"
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(112, 72)
        Me.btnCancel.Size = New System.Drawing.Size(40, 24)
        Me.btnCancel.Text = "取消"
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(164, 104)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.Label9, Me.txtCostPrice, Me.txtCount, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "修改关注股票"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class

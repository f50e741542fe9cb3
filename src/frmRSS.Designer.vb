<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRSS
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbStock As System.Windows.Forms.ListBox '注意:   Windows   窗体设计器必须使用以下过程
    '可以使用   Windows   窗体设计器修改此过程。   
    '不要使用代码编辑器修改它。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRSS))
        Me.lbStock = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'lbStock
        '
        Me.lbStock.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbStock.ItemHeight = 12
        Me.lbStock.Location = New System.Drawing.Point(0, 0)
        Me.lbStock.Name = "lbStock"
        Me.lbStock.Size = New System.Drawing.Size(128, 388)
        Me.lbStock.TabIndex = 7
        '
        'frmRSS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(554, 392)
        Me.Controls.Add(Me.lbStock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRSS"
        Me.Text = "个股资讯阅读"
        Me.ResumeLayout(False)

    End Sub

End Class

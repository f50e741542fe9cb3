<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMiniBrowser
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
    Friend WithEvents webMini As AxSHDocVw.AxWebBrowser

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMiniBrowser))
        Me.webMini = New AxSHDocVw.AxWebBrowser()
        CType(Me.webMini, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'webMini
        '
        Me.webMini.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webMini.Enabled = True
        Me.webMini.Location = New System.Drawing.Point(0, 0)
        Me.webMini.OcxState = CType(resources.GetObject("webMini.OcxState"), System.Windows.Forms.AxHost.State)
        Me.webMini.Size = New System.Drawing.Size(592, 418)
        Me.webMini.TabIndex = 20
        '
        'frmMiniBrowser
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(592, 418)
        Me.Controls.Add(Me.webMini)
        Me.Name = "frmMiniBrowser"
        Me.Text = "frmMiniBrowser"
        CType(Me.webMini, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain2
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lvStock As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lvStock = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'lvStock
        '
        Me.lvStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvStock.GridLines = True
        Me.lvStock.Location = New System.Drawing.Point(0, 0)
        Me.lvStock.Name = "lvStock"
        Me.lvStock.Size = New System.Drawing.Size(536, 96)
        Me.lvStock.TabIndex = 0
        Me.lvStock.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "代码"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "股票名称"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "当前价"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "涨跌额"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "涨跌幅"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "收益"
        '
        'frmMain2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(536, 96)
        Me.Controls.Add(Me.lvStock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMain2"
        Me.Text = "阿房迷你股票机"
        Me.ResumeLayout(False)

    End Sub

End Class

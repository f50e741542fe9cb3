<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents niTray As System.Windows.Forms.NotifyIcon
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuStockSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAlert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuStockInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDapan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRSS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrScroll As System.Windows.Forms.Timer
    Friend WithEvents tmrFresh As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.niTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuStockSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAlert = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStockInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDapan = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRSS = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrScroll = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFresh = New System.Windows.Forms.Timer(Me.components)
        Me.cmsMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'niTray
        '
        Me.niTray.ContextMenuStrip = Me.cmsMenu
        Me.niTray.Text = "晨星迷你股票机"
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuStockSetup, Me.mnuSetup, Me.mnuOption, Me.mnuAlert, Me.mnuSearch, Me.mnuStockInfo, Me.mnuDapan, Me.mnuRSS, Me.mnuUpdate, Me.mnuAbout, Me.mnuExit})
        Me.cmsMenu.Name = "cmsMenu"
        Me.mnuStockSetup.Text = "股票设置"
        Me.mnuSetup.Text = "系统设置"
        Me.mnuOption.Text = "系统选项"
        Me.mnuAlert.Text = "预警设置"
        Me.mnuSearch.Text = "股票查询"
        Me.mnuStockInfo.Text = "个股资料"
        Me.mnuDapan.Text = "大盘"
        Me.mnuRSS.Text = "个股资讯"
        Me.mnuUpdate.Text = "检查更新"
        Me.mnuAbout.Text = "关于"
        Me.mnuExit.Text = "退出"
        '
        'frmMain
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(300, 25)
        Me.ContextMenuStrip = Me.cmsMenu
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "晨星迷你股票机"
        Me.TopMost = True
        Me.cmsMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

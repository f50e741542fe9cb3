Partial Public Class frmStockInfo
    Inherits System.Windows.Forms.Form

    '窗体重写 dispose 以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblBuyPrice4 As System.Windows.Forms.Label
    Friend WithEvents lblBuyPrice5 As System.Windows.Forms.Label
    Friend WithEvents lblBuyPrice1 As System.Windows.Forms.Label
    Friend WithEvents lblBuyPrice3 As System.Windows.Forms.Label
    Friend WithEvents lblBuyPrice2 As System.Windows.Forms.Label
    Friend WithEvents lblSellPrice4 As System.Windows.Forms.Label
    Friend WithEvents lblSellPrice3 As System.Windows.Forms.Label
    Friend WithEvents lblSellPrice1 As System.Windows.Forms.Label
    Friend WithEvents lblSellPrice5 As System.Windows.Forms.Label
    Friend WithEvents lblSellPrice2 As System.Windows.Forms.Label
    Friend WithEvents lblBuyHand2 As System.Windows.Forms.Label
    Friend WithEvents lblBuyHand3 As System.Windows.Forms.Label
    Friend WithEvents lblBuyHand1 As System.Windows.Forms.Label
    Friend WithEvents lblBuyHand5 As System.Windows.Forms.Label
    Friend WithEvents lblBuyHand4 As System.Windows.Forms.Label
    Friend WithEvents lblSellHand4 As System.Windows.Forms.Label
    Friend WithEvents lblSellHand5 As System.Windows.Forms.Label
    Friend WithEvents lblSellHand1 As System.Windows.Forms.Label
    Friend WithEvents lblSellHand3 As System.Windows.Forms.Label
    Friend WithEvents lblSellHand2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents lblLow As System.Windows.Forms.Label
    Friend WithEvents lblBuy As System.Windows.Forms.Label
    Friend WithEvents lblCjl As System.Windows.Forms.Label
    Friend WithEvents lblSell As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblhigh As System.Windows.Forms.Label
    Friend WithEvents lblCje As System.Windows.Forms.Label
    Friend WithEvents lblYestoday As System.Windows.Forms.Label
    Friend WithEvents picTmp As System.Windows.Forms.PictureBox
    Friend WithEvents lvStock As System.Windows.Forms.ListView
    Friend WithEvents cCode As System.Windows.Forms.ColumnHeader
    Friend WithEvents cName As System.Windows.Forms.ColumnHeader
    Friend WithEvents cPrice As System.Windows.Forms.ColumnHeader
    Friend WithEvents cToday As System.Windows.Forms.ColumnHeader
    Friend WithEvents cYestoday As System.Windows.Forms.ColumnHeader
    Friend WithEvents cCj As System.Windows.Forms.ColumnHeader
    Friend WithEvents cScale As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lblGain As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblGainLv As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnGSJJ As System.Windows.Forms.Button
    Friend WithEvents btnCWZB As System.Windows.Forms.Button
    Friend WithEvents btnGDJG As System.Windows.Forms.Button
    Friend WithEvents btnGGQJ As System.Windows.Forms.Button
    Friend WithEvents btnYJYG As System.Windows.Forms.Button
    Friend WithEvents btnZXGG As System.Windows.Forms.Button
    Friend WithEvents btnLHB As System.Windows.Forms.Button
    Friend WithEvents btnDDZZ As System.Windows.Forms.Button
    Friend WithEvents btnTopView As System.Windows.Forms.Button
    Friend WithEvents btnZDB As System.Windows.Forms.Button
    Friend WithEvents btnCJMX As System.Windows.Forms.Button
    Friend WithEvents btnFXPJ As System.Windows.Forms.Button
    Friend WithEvents btnCCFX As System.Windows.Forms.Button
    Friend WithEvents btnGBLT As System.Windows.Forms.Button
    Friend WithEvents grpButton As System.Windows.Forms.GroupBox
    Friend WithEvents linkDayK As System.Windows.Forms.LinkLabel
    Friend WithEvents link15K As System.Windows.Forms.LinkLabel
    Friend WithEvents link5K As System.Windows.Forms.LinkLabel
    Friend WithEvents linkFenshi As System.Windows.Forms.LinkLabel
    Friend WithEvents link30K As System.Windows.Forms.LinkLabel
    Friend WithEvents linkWeekK As System.Windows.Forms.LinkLabel
    Friend WithEvents linkMonthK As System.Windows.Forms.LinkLabel
    Friend WithEvents webImg As AxSHDocVw.AxWebBrowser
    Friend WithEvents panelLink As System.Windows.Forms.Panel
    Friend WithEvents webRSS As AxSHDocVw.AxWebBrowser
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmStockInfo))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblBuyPrice4 = New System.Windows.Forms.Label
        Me.lblBuyPrice5 = New System.Windows.Forms.Label
        Me.lblBuyPrice1 = New System.Windows.Forms.Label
        Me.lblBuyPrice3 = New System.Windows.Forms.Label
        Me.lblBuyPrice2 = New System.Windows.Forms.Label
        Me.lblSellPrice4 = New System.Windows.Forms.Label
        Me.lblSellPrice3 = New System.Windows.Forms.Label
        Me.lblSellPrice1 = New System.Windows.Forms.Label
        Me.lblSellPrice5 = New System.Windows.Forms.Label
        Me.lblSellPrice2 = New System.Windows.Forms.Label
        Me.lblBuyHand2 = New System.Windows.Forms.Label
        Me.lblBuyHand3 = New System.Windows.Forms.Label
        Me.lblBuyHand1 = New System.Windows.Forms.Label
        Me.lblBuyHand5 = New System.Windows.Forms.Label
        Me.lblBuyHand4 = New System.Windows.Forms.Label
        Me.lblSellHand4 = New System.Windows.Forms.Label
        Me.lblSellHand5 = New System.Windows.Forms.Label
        Me.lblSellHand1 = New System.Windows.Forms.Label
        Me.lblSellHand3 = New System.Windows.Forms.Label
        Me.lblSellHand2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblToday = New System.Windows.Forms.Label
        Me.lblLow = New System.Windows.Forms.Label
        Me.lblBuy = New System.Windows.Forms.Label
        Me.lblCjl = New System.Windows.Forms.Label
        Me.lblSell = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.lblhigh = New System.Windows.Forms.Label
        Me.lblCje = New System.Windows.Forms.Label
        Me.lblYestoday = New System.Windows.Forms.Label
        Me.lblGain = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblGainLv = New System.Windows.Forms.Label
        Me.lvStock = New System.Windows.Forms.ListView
        Me.cCode = New System.Windows.Forms.ColumnHeader
        Me.cName = New System.Windows.Forms.ColumnHeader
        Me.cPrice = New System.Windows.Forms.ColumnHeader
        Me.cToday = New System.Windows.Forms.ColumnHeader
        Me.cYestoday = New System.Windows.Forms.ColumnHeader
        Me.cCj = New System.Windows.Forms.ColumnHeader
        Me.cScale = New System.Windows.Forms.ColumnHeader
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.webImg = New AxSHDocVw.AxWebBrowser
        Me.panelLink = New System.Windows.Forms.Panel
        Me.linkDayK = New System.Windows.Forms.LinkLabel
        Me.link15K = New System.Windows.Forms.LinkLabel
        Me.link5K = New System.Windows.Forms.LinkLabel
        Me.linkFenshi = New System.Windows.Forms.LinkLabel
        Me.link30K = New System.Windows.Forms.LinkLabel
        Me.linkWeekK = New System.Windows.Forms.LinkLabel
        Me.linkMonthK = New System.Windows.Forms.LinkLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.webRSS = New AxSHDocVw.AxWebBrowser
        Me.btnGSJJ = New System.Windows.Forms.Button
        Me.btnCWZB = New System.Windows.Forms.Button
        Me.btnGDJG = New System.Windows.Forms.Button
        Me.btnGGQJ = New System.Windows.Forms.Button
        Me.btnYJYG = New System.Windows.Forms.Button
        Me.btnZXGG = New System.Windows.Forms.Button
        Me.btnLHB = New System.Windows.Forms.Button
        Me.btnDDZZ = New System.Windows.Forms.Button
        Me.btnTopView = New System.Windows.Forms.Button
        Me.btnZDB = New System.Windows.Forms.Button
        Me.btnCJMX = New System.Windows.Forms.Button
        Me.btnFXPJ = New System.Windows.Forms.Button
        Me.btnCCFX = New System.Windows.Forms.Button
        Me.btnGBLT = New System.Windows.Forms.Button
        Me.grpButton = New System.Windows.Forms.GroupBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.webImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelLink.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.webRSS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpButton.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.lblBuyPrice4)
        Me.GroupBox2.Controls.Add(Me.lblBuyPrice5)
        Me.GroupBox2.Controls.Add(Me.lblBuyPrice1)
        Me.GroupBox2.Controls.Add(Me.lblBuyPrice3)
        Me.GroupBox2.Controls.Add(Me.lblBuyPrice2)
        Me.GroupBox2.Controls.Add(Me.lblSellPrice4)
        Me.GroupBox2.Controls.Add(Me.lblSellPrice3)
        Me.GroupBox2.Controls.Add(Me.lblSellPrice1)
        Me.GroupBox2.Controls.Add(Me.lblSellPrice5)
        Me.GroupBox2.Controls.Add(Me.lblSellPrice2)
        Me.GroupBox2.Controls.Add(Me.lblBuyHand2)
        Me.GroupBox2.Controls.Add(Me.lblBuyHand3)
        Me.GroupBox2.Controls.Add(Me.lblBuyHand1)
        Me.GroupBox2.Controls.Add(Me.lblBuyHand5)
        Me.GroupBox2.Controls.Add(Me.lblBuyHand4)
        Me.GroupBox2.Controls.Add(Me.lblSellHand4)
        Me.GroupBox2.Controls.Add(Me.lblSellHand5)
        Me.GroupBox2.Controls.Add(Me.lblSellHand1)
        Me.GroupBox2.Controls.Add(Me.lblSellHand3)
        Me.GroupBox2.Controls.Add(Me.lblSellHand2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 176)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(528, 144)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(280, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "卖四"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(16, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "买四"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(16, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "买五"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(16, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "买一"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(280, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "卖三"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(280, 17)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 16)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "卖一"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(16, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "买三"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(280, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "卖五"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(280, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "卖二"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(16, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "买二"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBuyPrice4
        '
        Me.lblBuyPrice4.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyPrice4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyPrice4.Location = New System.Drawing.Point(80, 92)
        Me.lblBuyPrice4.Name = "lblBuyPrice4"
        Me.lblBuyPrice4.Size = New System.Drawing.Size(64, 16)
        Me.lblBuyPrice4.TabIndex = 0
        Me.lblBuyPrice4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyPrice5
        '
        Me.lblBuyPrice5.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyPrice5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyPrice5.Location = New System.Drawing.Point(80, 117)
        Me.lblBuyPrice5.Name = "lblBuyPrice5"
        Me.lblBuyPrice5.Size = New System.Drawing.Size(64, 16)
        Me.lblBuyPrice5.TabIndex = 0
        Me.lblBuyPrice5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyPrice1
        '
        Me.lblBuyPrice1.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyPrice1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyPrice1.Location = New System.Drawing.Point(80, 17)
        Me.lblBuyPrice1.Name = "lblBuyPrice1"
        Me.lblBuyPrice1.Size = New System.Drawing.Size(64, 16)
        Me.lblBuyPrice1.TabIndex = 0
        Me.lblBuyPrice1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyPrice3
        '
        Me.lblBuyPrice3.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyPrice3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyPrice3.Location = New System.Drawing.Point(80, 67)
        Me.lblBuyPrice3.Name = "lblBuyPrice3"
        Me.lblBuyPrice3.Size = New System.Drawing.Size(64, 16)
        Me.lblBuyPrice3.TabIndex = 0
        Me.lblBuyPrice3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyPrice2
        '
        Me.lblBuyPrice2.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyPrice2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyPrice2.Location = New System.Drawing.Point(80, 42)
        Me.lblBuyPrice2.Name = "lblBuyPrice2"
        Me.lblBuyPrice2.Size = New System.Drawing.Size(64, 16)
        Me.lblBuyPrice2.TabIndex = 0
        Me.lblBuyPrice2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice4
        '
        Me.lblSellPrice4.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice4.Location = New System.Drawing.Point(344, 92)
        Me.lblSellPrice4.Name = "lblSellPrice4"
        Me.lblSellPrice4.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice4.TabIndex = 0
        Me.lblSellPrice4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice3
        '
        Me.lblSellPrice3.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice3.Location = New System.Drawing.Point(344, 67)
        Me.lblSellPrice3.Name = "lblSellPrice3"
        Me.lblSellPrice3.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice3.TabIndex = 0
        Me.lblSellPrice3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice1
        '
        Me.lblSellPrice1.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice1.Location = New System.Drawing.Point(344, 17)
        Me.lblSellPrice1.Name = "lblSellPrice1"
        Me.lblSellPrice1.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice1.TabIndex = 0
        Me.lblSellPrice1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice5
        '
        Me.lblSellPrice5.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice5.Location = New System.Drawing.Point(344, 117)
        Me.lblSellPrice5.Name = "lblSellPrice5"
        Me.lblSellPrice5.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice5.TabIndex = 0
        Me.lblSellPrice5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice2
        '
        Me.lblSellPrice2.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice2.Location = New System.Drawing.Point(344, 42)
        Me.lblSellPrice2.Name = "lblSellPrice2"
        Me.lblSellPrice2.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice2.TabIndex = 0
        Me.lblSellPrice2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyHand2
        '
        Me.lblBuyHand2.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyHand2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyHand2.Location = New System.Drawing.Point(152, 42)
        Me.lblBuyHand2.Name = "lblBuyHand2"
        Me.lblBuyHand2.Size = New System.Drawing.Size(75, 16)
        Me.lblBuyHand2.TabIndex = 0
        Me.lblBuyHand2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyHand3
        '
        Me.lblBuyHand3.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyHand3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyHand3.Location = New System.Drawing.Point(152, 67)
        Me.lblBuyHand3.Name = "lblBuyHand3"
        Me.lblBuyHand3.Size = New System.Drawing.Size(75, 16)
        Me.lblBuyHand3.TabIndex = 0
        Me.lblBuyHand3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyHand1
        '
        Me.lblBuyHand1.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyHand1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyHand1.Location = New System.Drawing.Point(152, 17)
        Me.lblBuyHand1.Name = "lblBuyHand1"
        Me.lblBuyHand1.Size = New System.Drawing.Size(75, 16)
        Me.lblBuyHand1.TabIndex = 0
        Me.lblBuyHand1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyHand5
        '
        Me.lblBuyHand5.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyHand5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyHand5.Location = New System.Drawing.Point(152, 117)
        Me.lblBuyHand5.Name = "lblBuyHand5"
        Me.lblBuyHand5.Size = New System.Drawing.Size(75, 16)
        Me.lblBuyHand5.TabIndex = 0
        Me.lblBuyHand5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuyHand4
        '
        Me.lblBuyHand4.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyHand4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuyHand4.Location = New System.Drawing.Point(152, 92)
        Me.lblBuyHand4.Name = "lblBuyHand4"
        Me.lblBuyHand4.Size = New System.Drawing.Size(75, 16)
        Me.lblBuyHand4.TabIndex = 0
        Me.lblBuyHand4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand4
        '
        Me.lblSellHand4.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand4.Location = New System.Drawing.Point(416, 92)
        Me.lblSellHand4.Name = "lblSellHand4"
        Me.lblSellHand4.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand4.TabIndex = 0
        Me.lblSellHand4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand5
        '
        Me.lblSellHand5.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand5.Location = New System.Drawing.Point(416, 117)
        Me.lblSellHand5.Name = "lblSellHand5"
        Me.lblSellHand5.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand5.TabIndex = 0
        Me.lblSellHand5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand1
        '
        Me.lblSellHand1.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand1.Location = New System.Drawing.Point(416, 17)
        Me.lblSellHand1.Name = "lblSellHand1"
        Me.lblSellHand1.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand1.TabIndex = 0
        Me.lblSellHand1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand3
        '
        Me.lblSellHand3.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand3.Location = New System.Drawing.Point(416, 67)
        Me.lblSellHand3.Name = "lblSellHand3"
        Me.lblSellHand3.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand3.TabIndex = 0
        Me.lblSellHand3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand2
        '
        Me.lblSellHand2.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand2.Location = New System.Drawing.Point(416, 42)
        Me.lblSellHand2.Name = "lblSellHand2"
        Me.lblSellHand2.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand2.TabIndex = 0
        Me.lblSellHand2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.lblTime)
        Me.GroupBox1.Controls.Add(Me.lblToday)
        Me.GroupBox1.Controls.Add(Me.lblLow)
        Me.GroupBox1.Controls.Add(Me.lblBuy)
        Me.GroupBox1.Controls.Add(Me.lblCjl)
        Me.GroupBox1.Controls.Add(Me.lblSell)
        Me.GroupBox1.Controls.Add(Me.lblPrice)
        Me.GroupBox1.Controls.Add(Me.lblhigh)
        Me.GroupBox1.Controls.Add(Me.lblCje)
        Me.GroupBox1.Controls.Add(Me.lblYestoday)
        Me.GroupBox1.Controls.Add(Me.lblGain)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.lblGainLv)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(528, 160)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(24, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "成交量"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(288, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "成交额"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(24, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "时  间"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(288, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "当前价"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(24, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "今开盘"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(288, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "昨收盘"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(24, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "最低价"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(288, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "最高价"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(24, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "竞买价"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(288, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "竞卖价"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTime
        '
        Me.lblTime.BackColor = System.Drawing.Color.Transparent
        Me.lblTime.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblTime.Location = New System.Drawing.Point(88, 16)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(160, 16)
        Me.lblTime.TabIndex = 0
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblToday
        '
        Me.lblToday.BackColor = System.Drawing.Color.Transparent
        Me.lblToday.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblToday.Location = New System.Drawing.Point(88, 40)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(100, 16)
        Me.lblToday.TabIndex = 0
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLow
        '
        Me.lblLow.BackColor = System.Drawing.Color.Transparent
        Me.lblLow.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblLow.Location = New System.Drawing.Point(88, 64)
        Me.lblLow.Name = "lblLow"
        Me.lblLow.Size = New System.Drawing.Size(100, 16)
        Me.lblLow.TabIndex = 0
        Me.lblLow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuy
        '
        Me.lblBuy.BackColor = System.Drawing.Color.Transparent
        Me.lblBuy.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuy.Location = New System.Drawing.Point(88, 88)
        Me.lblBuy.Name = "lblBuy"
        Me.lblBuy.Size = New System.Drawing.Size(100, 16)
        Me.lblBuy.TabIndex = 0
        Me.lblBuy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCjl
        '
        Me.lblCjl.BackColor = System.Drawing.Color.Transparent
        Me.lblCjl.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCjl.Location = New System.Drawing.Point(88, 112)
        Me.lblCjl.Name = "lblCjl"
        Me.lblCjl.Size = New System.Drawing.Size(100, 16)
        Me.lblCjl.TabIndex = 0
        Me.lblCjl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSell
        '
        Me.lblSell.BackColor = System.Drawing.Color.Transparent
        Me.lblSell.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSell.Location = New System.Drawing.Point(352, 88)
        Me.lblSell.Name = "lblSell"
        Me.lblSell.Size = New System.Drawing.Size(100, 16)
        Me.lblSell.TabIndex = 0
        Me.lblSell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrice
        '
        Me.lblPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPrice.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblPrice.Location = New System.Drawing.Point(352, 16)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(100, 16)
        Me.lblPrice.TabIndex = 0
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhigh
        '
        Me.lblhigh.BackColor = System.Drawing.Color.Transparent
        Me.lblhigh.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblhigh.Location = New System.Drawing.Point(352, 64)
        Me.lblhigh.Name = "lblhigh"
        Me.lblhigh.Size = New System.Drawing.Size(100, 16)
        Me.lblhigh.TabIndex = 0
        Me.lblhigh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCje
        '
        Me.lblCje.BackColor = System.Drawing.Color.Transparent
        Me.lblCje.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCje.Location = New System.Drawing.Point(352, 112)
        Me.lblCje.Name = "lblCje"
        Me.lblCje.Size = New System.Drawing.Size(100, 16)
        Me.lblCje.TabIndex = 0
        Me.lblCje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYestoday
        '
        Me.lblYestoday.BackColor = System.Drawing.Color.Transparent
        Me.lblYestoday.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblYestoday.Location = New System.Drawing.Point(352, 40)
        Me.lblYestoday.Name = "lblYestoday"
        Me.lblYestoday.Size = New System.Drawing.Size(100, 16)
        Me.lblYestoday.TabIndex = 0
        Me.lblYestoday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGain
        '
        Me.lblGain.BackColor = System.Drawing.Color.Transparent
        Me.lblGain.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblGain.Location = New System.Drawing.Point(88, 136)
        Me.lblGain.Name = "lblGain"
        Me.lblGain.Size = New System.Drawing.Size(100, 16)
        Me.lblGain.TabIndex = 0
        Me.lblGain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(24, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "收  益"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(288, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "收益率"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGainLv
        '
        Me.lblGainLv.BackColor = System.Drawing.Color.Transparent
        Me.lblGainLv.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblGainLv.Location = New System.Drawing.Point(352, 136)
        Me.lblGainLv.Name = "lblGainLv"
        Me.lblGainLv.Size = New System.Drawing.Size(100, 16)
        Me.lblGainLv.TabIndex = 0
        Me.lblGainLv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lvStock
        '
        Me.lvStock.AllowDrop = True
        Me.lvStock.BackColor = System.Drawing.Color.Black
        Me.lvStock.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cCode, Me.cName, Me.cPrice, Me.cToday, Me.cYestoday, Me.cCj, Me.cScale})
        Me.lvStock.Dock = System.Windows.Forms.DockStyle.Top
        Me.lvStock.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lvStock.ForeColor = System.Drawing.Color.Silver
        Me.lvStock.FullRowSelect = True
        Me.lvStock.HideSelection = False
        Me.lvStock.Location = New System.Drawing.Point(0, 0)
        Me.lvStock.MultiSelect = False
        Me.lvStock.Name = "lvStock"
        Me.lvStock.Size = New System.Drawing.Size(562, 136)
        Me.lvStock.TabIndex = 5
        Me.lvStock.View = System.Windows.Forms.View.Details
        '
        'cCode
        '
        Me.cCode.Text = "股票代码"
        Me.cCode.Width = 70
        '
        'cName
        '
        Me.cName.Text = "股票名称"
        Me.cName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cName.Width = 81
        '
        'cPrice
        '
        Me.cPrice.Text = "当前价"
        Me.cPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cPrice.Width = 74
        '
        'cToday
        '
        Me.cToday.Text = "开盘价"
        Me.cToday.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cToday.Width = 77
        '
        'cYestoday
        '
        Me.cYestoday.Text = "昨收盘"
        Me.cYestoday.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cYestoday.Width = 81
        '
        'cCj
        '
        Me.cCj.Text = "成交量"
        Me.cCj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cCj.Width = 90
        '
        'cScale
        '
        Me.cScale.Text = "涨跌"
        Me.cScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cScale.Width = 59
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 144)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(552, 352)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(544, 327)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "行情"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.panelLink)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(544, 327)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "图表"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.webImg)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(544, 295)
        Me.Panel2.TabIndex = 2
        '
        'webImg
        '
        Me.webImg.ContainingControl = Me
        Me.webImg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webImg.Enabled = True
        Me.webImg.Location = New System.Drawing.Point(0, 0)
        Me.webImg.OcxState = CType(resources.GetObject("webImg.OcxState"), System.Windows.Forms.AxHost.State)
        Me.webImg.Size = New System.Drawing.Size(544, 295)
        Me.webImg.TabIndex = 21
        '
        'panelLink
        '
        Me.panelLink.BackColor = System.Drawing.Color.Khaki
        Me.panelLink.Controls.Add(Me.linkDayK)
        Me.panelLink.Controls.Add(Me.link15K)
        Me.panelLink.Controls.Add(Me.link5K)
        Me.panelLink.Controls.Add(Me.linkFenshi)
        Me.panelLink.Controls.Add(Me.link30K)
        Me.panelLink.Controls.Add(Me.linkWeekK)
        Me.panelLink.Controls.Add(Me.linkMonthK)
        Me.panelLink.Dock = System.Windows.Forms.DockStyle.Top
        Me.panelLink.Location = New System.Drawing.Point(0, 0)
        Me.panelLink.Name = "panelLink"
        Me.panelLink.Size = New System.Drawing.Size(544, 32)
        Me.panelLink.TabIndex = 1
        '
        'linkDayK
        '
        Me.linkDayK.Location = New System.Drawing.Point(344, 8)
        Me.linkDayK.Name = "linkDayK"
        Me.linkDayK.Size = New System.Drawing.Size(40, 16)
        Me.linkDayK.TabIndex = 0
        Me.linkDayK.TabStop = True
        Me.linkDayK.Text = "日K线"
        Me.linkDayK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link15K
        '
        Me.link15K.Location = New System.Drawing.Point(168, 8)
        Me.link15K.Name = "link15K"
        Me.link15K.Size = New System.Drawing.Size(64, 16)
        Me.link15K.TabIndex = 0
        Me.link15K.TabStop = True
        Me.link15K.Text = "15分钟K线"
        Me.link15K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link5K
        '
        Me.link5K.Location = New System.Drawing.Point(88, 8)
        Me.link5K.Name = "link5K"
        Me.link5K.Size = New System.Drawing.Size(56, 16)
        Me.link5K.TabIndex = 0
        Me.link5K.TabStop = True
        Me.link5K.Text = "5分钟K线"
        Me.link5K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'linkFenshi
        '
        Me.linkFenshi.Location = New System.Drawing.Point(16, 8)
        Me.linkFenshi.Name = "linkFenshi"
        Me.linkFenshi.Size = New System.Drawing.Size(48, 16)
        Me.linkFenshi.TabIndex = 0
        Me.linkFenshi.TabStop = True
        Me.linkFenshi.Text = "分时图"
        Me.linkFenshi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'link30K
        '
        Me.link30K.Location = New System.Drawing.Point(256, 8)
        Me.link30K.Name = "link30K"
        Me.link30K.Size = New System.Drawing.Size(64, 16)
        Me.link30K.TabIndex = 0
        Me.link30K.TabStop = True
        Me.link30K.Text = "30分钟K线"
        Me.link30K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'linkWeekK
        '
        Me.linkWeekK.Location = New System.Drawing.Point(408, 8)
        Me.linkWeekK.Name = "linkWeekK"
        Me.linkWeekK.Size = New System.Drawing.Size(40, 16)
        Me.linkWeekK.TabIndex = 0
        Me.linkWeekK.TabStop = True
        Me.linkWeekK.Text = "周K线"
        Me.linkWeekK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'linkMonthK
        '
        Me.linkMonthK.Location = New System.Drawing.Point(472, 8)
        Me.linkMonthK.Name = "linkMonthK"
        Me.linkMonthK.Size = New System.Drawing.Size(40, 16)
        Me.linkMonthK.TabIndex = 0
        Me.linkMonthK.TabStop = True
        Me.linkMonthK.Text = "月K线"
        Me.linkMonthK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.webRSS)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(544, 327)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "资讯"
        '
        'webRSS
        '
        Me.webRSS.ContainingControl = Me
        Me.webRSS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webRSS.Enabled = True
        Me.webRSS.Location = New System.Drawing.Point(0, 0)
        Me.webRSS.OcxState = CType(resources.GetObject("webRSS.OcxState"), System.Windows.Forms.AxHost.State)
        Me.webRSS.Size = New System.Drawing.Size(544, 327)
        Me.webRSS.TabIndex = 22
        '
        'btnGSJJ
        '
        Me.btnGSJJ.Location = New System.Drawing.Point(8, 16)
        Me.btnGSJJ.Name = "btnGSJJ"
        Me.btnGSJJ.Size = New System.Drawing.Size(64, 23)
        Me.btnGSJJ.TabIndex = 7
        Me.btnGSJJ.Text = "公司简介"
        '
        'btnCWZB
        '
        Me.btnCWZB.Location = New System.Drawing.Point(80, 16)
        Me.btnCWZB.Name = "btnCWZB"
        Me.btnCWZB.Size = New System.Drawing.Size(64, 23)
        Me.btnCWZB.TabIndex = 7
        Me.btnCWZB.Text = "财务指标"
        '
        'btnGDJG
        '
        Me.btnGDJG.Location = New System.Drawing.Point(160, 16)
        Me.btnGDJG.Name = "btnGDJG"
        Me.btnGDJG.Size = New System.Drawing.Size(64, 23)
        Me.btnGDJG.TabIndex = 7
        Me.btnGDJG.Text = "股东结构"
        '
        'btnGGQJ
        '
        Me.btnGGQJ.Location = New System.Drawing.Point(240, 16)
        Me.btnGGQJ.Name = "btnGGQJ"
        Me.btnGGQJ.Size = New System.Drawing.Size(64, 23)
        Me.btnGGQJ.TabIndex = 7
        Me.btnGGQJ.Text = "个股全景"
        '
        'btnYJYG
        '
        Me.btnYJYG.Location = New System.Drawing.Point(320, 16)
        Me.btnYJYG.Name = "btnYJYG"
        Me.btnYJYG.Size = New System.Drawing.Size(64, 23)
        Me.btnYJYG.TabIndex = 7
        Me.btnYJYG.Text = "业绩预告"
        '
        'btnZXGG
        '
        Me.btnZXGG.Location = New System.Drawing.Point(400, 16)
        Me.btnZXGG.Name = "btnZXGG"
        Me.btnZXGG.Size = New System.Drawing.Size(64, 23)
        Me.btnZXGG.TabIndex = 7
        Me.btnZXGG.Text = "最新公告"
        '
        'btnLHB
        '
        Me.btnLHB.Location = New System.Drawing.Point(480, 16)
        Me.btnLHB.Name = "btnLHB"
        Me.btnLHB.Size = New System.Drawing.Size(64, 23)
        Me.btnLHB.TabIndex = 7
        Me.btnLHB.Text = "龙虎榜"
        '
        'btnDDZZ
        '
        Me.btnDDZZ.Location = New System.Drawing.Point(240, 48)
        Me.btnDDZZ.Name = "btnDDZZ"
        Me.btnDDZZ.Size = New System.Drawing.Size(64, 23)
        Me.btnDDZZ.TabIndex = 7
        Me.btnDDZZ.Text = "大单追踪"
        '
        'btnTopView
        '
        Me.btnTopView.Location = New System.Drawing.Point(320, 48)
        Me.btnTopView.Name = "btnTopView"
        Me.btnTopView.Size = New System.Drawing.Size(64, 23)
        Me.btnTopView.TabIndex = 7
        Me.btnTopView.Text = "TopView"
        '
        'btnZDB
        '
        Me.btnZDB.Location = New System.Drawing.Point(480, 48)
        Me.btnZDB.Name = "btnZDB"
        Me.btnZDB.Size = New System.Drawing.Size(64, 23)
        Me.btnZDB.TabIndex = 7
        Me.btnZDB.Text = "涨跌榜"
        '
        'btnCJMX
        '
        Me.btnCJMX.Location = New System.Drawing.Point(160, 48)
        Me.btnCJMX.Name = "btnCJMX"
        Me.btnCJMX.Size = New System.Drawing.Size(64, 23)
        Me.btnCJMX.TabIndex = 7
        Me.btnCJMX.Text = "成交明细"
        '
        'btnFXPJ
        '
        Me.btnFXPJ.Location = New System.Drawing.Point(8, 48)
        Me.btnFXPJ.Name = "btnFXPJ"
        Me.btnFXPJ.Size = New System.Drawing.Size(64, 23)
        Me.btnFXPJ.TabIndex = 7
        Me.btnFXPJ.Text = "风险评价"
        '
        'btnCCFX
        '
        Me.btnCCFX.Location = New System.Drawing.Point(80, 48)
        Me.btnCCFX.Name = "btnCCFX"
        Me.btnCCFX.Size = New System.Drawing.Size(64, 23)
        Me.btnCCFX.TabIndex = 7
        Me.btnCCFX.Text = "持仓分析"
        '
        'btnGBLT
        '
        Me.btnGBLT.Location = New System.Drawing.Point(400, 48)
        Me.btnGBLT.Name = "btnGBLT"
        Me.btnGBLT.Size = New System.Drawing.Size(64, 23)
        Me.btnGBLT.TabIndex = 7
        Me.btnGBLT.Text = "股吧论坛"
        '
        'grpButton
        '
        Me.grpButton.Controls.Add(Me.btnGSJJ)
        Me.grpButton.Controls.Add(Me.btnCWZB)
        Me.grpButton.Controls.Add(Me.btnGDJG)
        Me.grpButton.Controls.Add(Me.btnGGQJ)
        Me.grpButton.Controls.Add(Me.btnYJYG)
        Me.grpButton.Controls.Add(Me.btnZXGG)
        Me.grpButton.Controls.Add(Me.btnLHB)
        Me.grpButton.Controls.Add(Me.btnDDZZ)
        Me.grpButton.Controls.Add(Me.btnTopView)
        Me.grpButton.Controls.Add(Me.btnZDB)
        Me.grpButton.Controls.Add(Me.btnCJMX)
        Me.grpButton.Controls.Add(Me.btnFXPJ)
        Me.grpButton.Controls.Add(Me.btnCCFX)
        Me.grpButton.Controls.Add(Me.btnGBLT)
        Me.grpButton.Location = New System.Drawing.Point(8, 496)
        Me.grpButton.Name = "grpButton"
        Me.grpButton.Size = New System.Drawing.Size(552, 80)
        Me.grpButton.TabIndex = 8
        Me.grpButton.TabStop = False
        '
        'frmStockInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(562, 584)
        Me.Controls.Add(Me.grpButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lvStock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStockInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "股票详情"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.webImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelLink.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        CType(Me.webRSS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpButton.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器需要它
    Private components As System.ComponentModel.IContainer

    '窗体重写释放以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Friend WithEvents tcbCode As CalvaZa.MTGCComboBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents lblLow As System.Windows.Forms.Label
    Friend WithEvents lblBuy As System.Windows.Forms.Label
    Friend WithEvents lblCjl As System.Windows.Forms.Label
    Friend WithEvents lblSell As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblhigh As System.Windows.Forms.Label
    Friend WithEvents lblCje As System.Windows.Forms.Label
    Friend WithEvents lblYestoday As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可使用 Windows 窗体设计器修改此过程。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSearch))
        Me.tcbCode = New CalvaZa.MTGCComboBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblBuyPrice4 = New System.Windows.Forms.Label()
        Me.lblBuyPrice5 = New System.Windows.Forms.Label()
        Me.lblBuyPrice1 = New System.Windows.Forms.Label()
        Me.lblBuyPrice3 = New System.Windows.Forms.Label()
        Me.lblBuyPrice2 = New System.Windows.Forms.Label()
        Me.lblSellPrice4 = New System.Windows.Forms.Label()
        Me.lblSellPrice3 = New System.Windows.Forms.Label()
        Me.lblSellPrice1 = New System.Windows.Forms.Label()
        Me.lblSellPrice5 = New System.Windows.Forms.Label()
        Me.lblSellPrice2 = New System.Windows.Forms.Label()
        Me.lblBuyHand2 = New System.Windows.Forms.Label()
        Me.lblBuyHand3 = New System.Windows.Forms.Label()
        Me.lblBuyHand1 = New System.Windows.Forms.Label()
        Me.lblBuyHand5 = New System.Windows.Forms.Label()
        Me.lblBuyHand4 = New System.Windows.Forms.Label()
        Me.lblSellHand4 = New System.Windows.Forms.Label()
        Me.lblSellHand5 = New System.Windows.Forms.Label()
        Me.lblSellHand1 = New System.Windows.Forms.Label()
        Me.lblSellHand3 = New System.Windows.Forms.Label()
        Me.lblSellHand2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblToday = New System.Windows.Forms.Label()
        Me.lblLow = New System.Windows.Forms.Label()
        Me.lblBuy = New System.Windows.Forms.Label()
        Me.lblCjl = New System.Windows.Forms.Label()
        Me.lblSell = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblhigh = New System.Windows.Forms.Label()
        Me.lblCje = New System.Windows.Forms.Label()
        Me.lblYestoday = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcbCode
        '
        Me.tcbCode.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tcbCode.BorderStyle = CalvaZa.MTGCComboBox.TipiBordi.None
        Me.tcbCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.tcbCode.ColumnNum = 2
        Me.tcbCode.ColumnWidth = "60;70"
        Me.tcbCode.DisplayMember = "Text"
        Me.tcbCode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.tcbCode.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.tcbCode.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.tcbCode.DropDownForeColor = System.Drawing.Color.Black
        Me.tcbCode.DropDownStyle = CalvaZa.MTGCComboBox.CustomDropDownStyle.SimpleDropDownList
        Me.tcbCode.DropDownWidth = 130
        Me.tcbCode.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.tcbCode.GridLineColor = System.Drawing.Color.LightGray
        Me.tcbCode.GridLineHorizontal = False
        Me.tcbCode.GridLineVertical = False
        Me.tcbCode.HighlightBorderColor = System.Drawing.SystemColors.Desktop
        Me.tcbCode.HighlightBorderOnMouseEvents = True
        Me.tcbCode.LoadingType = CalvaZa.MTGCComboBox.CaricamentoCombo.ComboArrayList
        Me.tcbCode.Location = New System.Drawing.Point(56, 16)
        Me.tcbCode.ManagingFastMouseMoving = True
        Me.tcbCode.ManagingFastMouseMovingInterval = 30
        Me.tcbCode.MaxLength = 6
        Me.tcbCode.Name = "tcbCode"
        Me.tcbCode.NormalBorderColor = System.Drawing.Color.Black
        Me.tcbCode.Size = New System.Drawing.Size(72, 22)
        Me.tcbCode.TabIndex = 13
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Enabled = False
        Me.txtName.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.txtName.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtName.Location = New System.Drawing.Point(184, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(80, 21)
        Me.txtName.TabIndex = 12
        Me.txtName.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(144, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "代码"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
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
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 240)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(472, 144)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(248, 92)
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
        Me.Label13.Location = New System.Drawing.Point(248, 67)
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
        Me.Label20.Location = New System.Drawing.Point(248, 17)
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
        Me.Label16.Location = New System.Drawing.Point(248, 117)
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
        Me.Label18.Location = New System.Drawing.Point(248, 42)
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
        Me.lblSellPrice4.Location = New System.Drawing.Point(312, 92)
        Me.lblSellPrice4.Name = "lblSellPrice4"
        Me.lblSellPrice4.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice4.TabIndex = 0
        Me.lblSellPrice4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice3
        '
        Me.lblSellPrice3.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice3.Location = New System.Drawing.Point(312, 67)
        Me.lblSellPrice3.Name = "lblSellPrice3"
        Me.lblSellPrice3.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice3.TabIndex = 0
        Me.lblSellPrice3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice1
        '
        Me.lblSellPrice1.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice1.Location = New System.Drawing.Point(312, 17)
        Me.lblSellPrice1.Name = "lblSellPrice1"
        Me.lblSellPrice1.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice1.TabIndex = 0
        Me.lblSellPrice1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice5
        '
        Me.lblSellPrice5.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice5.Location = New System.Drawing.Point(312, 117)
        Me.lblSellPrice5.Name = "lblSellPrice5"
        Me.lblSellPrice5.Size = New System.Drawing.Size(64, 16)
        Me.lblSellPrice5.TabIndex = 0
        Me.lblSellPrice5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellPrice2
        '
        Me.lblSellPrice2.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPrice2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellPrice2.Location = New System.Drawing.Point(312, 42)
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
        Me.lblSellHand4.Location = New System.Drawing.Point(384, 92)
        Me.lblSellHand4.Name = "lblSellHand4"
        Me.lblSellHand4.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand4.TabIndex = 0
        Me.lblSellHand4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand5
        '
        Me.lblSellHand5.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand5.Location = New System.Drawing.Point(384, 117)
        Me.lblSellHand5.Name = "lblSellHand5"
        Me.lblSellHand5.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand5.TabIndex = 0
        Me.lblSellHand5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand1
        '
        Me.lblSellHand1.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand1.Location = New System.Drawing.Point(384, 17)
        Me.lblSellHand1.Name = "lblSellHand1"
        Me.lblSellHand1.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand1.TabIndex = 0
        Me.lblSellHand1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand3
        '
        Me.lblSellHand3.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand3.Location = New System.Drawing.Point(384, 67)
        Me.lblSellHand3.Name = "lblSellHand3"
        Me.lblSellHand3.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand3.TabIndex = 0
        Me.lblSellHand3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSellHand2
        '
        Me.lblSellHand2.BackColor = System.Drawing.Color.Transparent
        Me.lblSellHand2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSellHand2.Location = New System.Drawing.Point(384, 42)
        Me.lblSellHand2.Name = "lblSellHand2"
        Me.lblSellHand2.Size = New System.Drawing.Size(75, 16)
        Me.lblSellHand2.TabIndex = 0
        Me.lblSellHand2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Controls.Add(Me.lblToday)
        Me.GroupBox1.Controls.Add(Me.lblLow)
        Me.GroupBox1.Controls.Add(Me.lblBuy)
        Me.GroupBox1.Controls.Add(Me.lblCjl)
        Me.GroupBox1.Controls.Add(Me.lblSell)
        Me.GroupBox1.Controls.Add(Me.lblPrice)
        Me.GroupBox1.Controls.Add(Me.lblhigh)
        Me.GroupBox1.Controls.Add(Me.lblCje)
        Me.GroupBox1.Controls.Add(Me.lblYestoday)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 160)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(24, 136)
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
        Me.Label9.Location = New System.Drawing.Point(288, 136)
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
        Me.Label10.Text = "股 票"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(288, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "当前价"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(24, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "今开盘"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(288, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "昨收盘"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(24, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "最低价"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(288, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "最高价"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(24, 106)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "竞买价"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(288, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "竞卖价"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblName.Location = New System.Drawing.Point(88, 16)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 16)
        Me.lblName.TabIndex = 0
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblToday
        '
        Me.lblToday.BackColor = System.Drawing.Color.Transparent
        Me.lblToday.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblToday.Location = New System.Drawing.Point(88, 46)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(100, 16)
        Me.lblToday.TabIndex = 0
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLow
        '
        Me.lblLow.BackColor = System.Drawing.Color.Transparent
        Me.lblLow.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblLow.Location = New System.Drawing.Point(88, 76)
        Me.lblLow.Name = "lblLow"
        Me.lblLow.Size = New System.Drawing.Size(100, 16)
        Me.lblLow.TabIndex = 0
        Me.lblLow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuy
        '
        Me.lblBuy.BackColor = System.Drawing.Color.Transparent
        Me.lblBuy.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuy.Location = New System.Drawing.Point(88, 106)
        Me.lblBuy.Name = "lblBuy"
        Me.lblBuy.Size = New System.Drawing.Size(100, 16)
        Me.lblBuy.TabIndex = 0
        Me.lblBuy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCjl
        '
        Me.lblCjl.BackColor = System.Drawing.Color.Transparent
        Me.lblCjl.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCjl.Location = New System.Drawing.Point(88, 136)
        Me.lblCjl.Name = "lblCjl"
        Me.lblCjl.Size = New System.Drawing.Size(100, 16)
        Me.lblCjl.TabIndex = 0
        Me.lblCjl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSell
        '
        Me.lblSell.BackColor = System.Drawing.Color.Transparent
        Me.lblSell.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSell.Location = New System.Drawing.Point(352, 106)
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
        Me.lblhigh.Location = New System.Drawing.Point(352, 76)
        Me.lblhigh.Name = "lblhigh"
        Me.lblhigh.Size = New System.Drawing.Size(100, 16)
        Me.lblhigh.TabIndex = 0
        Me.lblhigh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCje
        '
        Me.lblCje.BackColor = System.Drawing.Color.Transparent
        Me.lblCje.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCje.Location = New System.Drawing.Point(352, 136)
        Me.lblCje.Name = "lblCje"
        Me.lblCje.Size = New System.Drawing.Size(100, 16)
        Me.lblCje.TabIndex = 0
        Me.lblCje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYestoday
        '
        Me.lblYestoday.BackColor = System.Drawing.Color.Transparent
        Me.lblYestoday.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblYestoday.Location = New System.Drawing.Point(352, 46)
        Me.lblYestoday.Name = "lblYestoday"
        Me.lblYestoday.Size = New System.Drawing.Size(100, 16)
        Me.lblYestoday.TabIndex = 0
        Me.lblYestoday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.btnSearch.Location = New System.Drawing.Point(288, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(64, 23)
        Me.btnSearch.TabIndex = 16
        Me.btnSearch.Text = "查 询"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(8, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(472, 24)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "您可以和股票MSN机器人（stockbot@mail.example）聊天，获取及时股票资讯。"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.lblStatus.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblStatus.Location = New System.Drawing.Point(376, 16)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.TabIndex = 18
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(488, 400)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tcbCode)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "实时行情"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

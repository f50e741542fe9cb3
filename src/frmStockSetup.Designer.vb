<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockSetup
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockSetup))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnAdd = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblCode = New System.Windows.Forms.Label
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
        Me.lblStock = New System.Windows.Forms.Label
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
        Me.lblCB = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.lbStock = New System.Windows.Forms.ListBox
        Me.btnDown = New System.Windows.Forms.Button
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.lbStockTmp = New System.Windows.Forms.ListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.groupZS = New System.Windows.Forms.GroupBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.CheckBox23 = New System.Windows.Forms.CheckBox
        Me.CheckBox24 = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.CheckBox26 = New System.Windows.Forms.CheckBox
        Me.CheckBox27 = New System.Windows.Forms.CheckBox
        Me.CheckBox28 = New System.Windows.Forms.CheckBox
        Me.CheckBox29 = New System.Windows.Forms.CheckBox
        Me.CheckBox30 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.CheckBox32 = New System.Windows.Forms.CheckBox
        Me.CheckBox33 = New System.Windows.Forms.CheckBox
        Me.CheckBox34 = New System.Windows.Forms.CheckBox
        Me.CheckBox35 = New System.Windows.Forms.CheckBox
        Me.CheckBox36 = New System.Windows.Forms.CheckBox
        Me.CheckBox37 = New System.Windows.Forms.CheckBox
        Me.CheckBox38 = New System.Windows.Forms.CheckBox
        Me.CheckBox39 = New System.Windows.Forms.CheckBox
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.CheckBox48 = New System.Windows.Forms.CheckBox
        Me.CheckBox49 = New System.Windows.Forms.CheckBox
        Me.CheckBox50 = New System.Windows.Forms.CheckBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox52 = New System.Windows.Forms.CheckBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnAlert = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.groupZS.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(538, 280)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnAdd)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.lbStock)
        Me.TabPage1.Controls.Add(Me.btnDown)
        Me.TabPage1.Controls.Add(Me.btnUp)
        Me.TabPage1.Controls.Add(Me.btnEdit)
        Me.TabPage1.Controls.Add(Me.btnDelete)
        Me.TabPage1.Controls.Add(Me.lbStockTmp)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(530, 254)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "关注股票"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(200, 216)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 11
        Me.btnAdd.Text = "添  加"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCode)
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
        Me.GroupBox1.Controls.Add(Me.lblStock)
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
        Me.GroupBox1.Controls.Add(Me.lblCB)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lblCount)
        Me.GroupBox1.Location = New System.Drawing.Point(160, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 192)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'lblCode
        '
        Me.lblCode.Location = New System.Drawing.Point(128, 17)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(32, 23)
        Me.lblCode.TabIndex = 1
        Me.lblCode.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(8, 112)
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
        Me.Label9.Location = New System.Drawing.Point(176, 112)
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
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "股  票"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(176, 16)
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
        Me.Label2.Location = New System.Drawing.Point(8, 40)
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
        Me.Label3.Location = New System.Drawing.Point(176, 40)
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
        Me.Label4.Location = New System.Drawing.Point(8, 64)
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
        Me.Label5.Location = New System.Drawing.Point(176, 64)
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
        Me.Label6.Location = New System.Drawing.Point(8, 88)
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
        Me.Label7.Location = New System.Drawing.Point(176, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "竞卖价"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStock
        '
        Me.lblStock.BackColor = System.Drawing.Color.Transparent
        Me.lblStock.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblStock.Location = New System.Drawing.Point(72, 16)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(80, 16)
        Me.lblStock.TabIndex = 0
        Me.lblStock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblToday
        '
        Me.lblToday.BackColor = System.Drawing.Color.Transparent
        Me.lblToday.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblToday.Location = New System.Drawing.Point(72, 40)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(80, 16)
        Me.lblToday.TabIndex = 0
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLow
        '
        Me.lblLow.BackColor = System.Drawing.Color.Transparent
        Me.lblLow.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblLow.Location = New System.Drawing.Point(72, 64)
        Me.lblLow.Name = "lblLow"
        Me.lblLow.Size = New System.Drawing.Size(80, 16)
        Me.lblLow.TabIndex = 0
        Me.lblLow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuy
        '
        Me.lblBuy.BackColor = System.Drawing.Color.Transparent
        Me.lblBuy.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblBuy.Location = New System.Drawing.Point(72, 88)
        Me.lblBuy.Name = "lblBuy"
        Me.lblBuy.Size = New System.Drawing.Size(80, 16)
        Me.lblBuy.TabIndex = 0
        Me.lblBuy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCjl
        '
        Me.lblCjl.BackColor = System.Drawing.Color.Transparent
        Me.lblCjl.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCjl.Location = New System.Drawing.Point(72, 112)
        Me.lblCjl.Name = "lblCjl"
        Me.lblCjl.Size = New System.Drawing.Size(80, 16)
        Me.lblCjl.TabIndex = 0
        Me.lblCjl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSell
        '
        Me.lblSell.BackColor = System.Drawing.Color.Transparent
        Me.lblSell.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblSell.Location = New System.Drawing.Point(240, 88)
        Me.lblSell.Name = "lblSell"
        Me.lblSell.Size = New System.Drawing.Size(100, 16)
        Me.lblSell.TabIndex = 0
        Me.lblSell.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrice
        '
        Me.lblPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPrice.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblPrice.Location = New System.Drawing.Point(240, 16)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(100, 16)
        Me.lblPrice.TabIndex = 0
        Me.lblPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblhigh
        '
        Me.lblhigh.BackColor = System.Drawing.Color.Transparent
        Me.lblhigh.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblhigh.Location = New System.Drawing.Point(240, 64)
        Me.lblhigh.Name = "lblhigh"
        Me.lblhigh.Size = New System.Drawing.Size(100, 16)
        Me.lblhigh.TabIndex = 0
        Me.lblhigh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCje
        '
        Me.lblCje.BackColor = System.Drawing.Color.Transparent
        Me.lblCje.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCje.Location = New System.Drawing.Point(240, 112)
        Me.lblCje.Name = "lblCje"
        Me.lblCje.Size = New System.Drawing.Size(100, 16)
        Me.lblCje.TabIndex = 0
        Me.lblCje.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYestoday
        '
        Me.lblYestoday.BackColor = System.Drawing.Color.Transparent
        Me.lblYestoday.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblYestoday.Location = New System.Drawing.Point(240, 40)
        Me.lblYestoday.Name = "lblYestoday"
        Me.lblYestoday.Size = New System.Drawing.Size(100, 16)
        Me.lblYestoday.TabIndex = 0
        Me.lblYestoday.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGain
        '
        Me.lblGain.BackColor = System.Drawing.Color.Transparent
        Me.lblGain.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblGain.Location = New System.Drawing.Point(72, 160)
        Me.lblGain.Name = "lblGain"
        Me.lblGain.Size = New System.Drawing.Size(80, 16)
        Me.lblGain.TabIndex = 0
        Me.lblGain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(8, 160)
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
        Me.Label23.Location = New System.Drawing.Point(176, 160)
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
        Me.lblGainLv.Location = New System.Drawing.Point(240, 160)
        Me.lblGainLv.Name = "lblGainLv"
        Me.lblGainLv.Size = New System.Drawing.Size(100, 16)
        Me.lblGainLv.TabIndex = 0
        Me.lblGainLv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCB
        '
        Me.lblCB.BackColor = System.Drawing.Color.Transparent
        Me.lblCB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCB.Location = New System.Drawing.Point(72, 136)
        Me.lblCB.Name = "lblCB"
        Me.lblCB.Size = New System.Drawing.Size(80, 16)
        Me.lblCB.TabIndex = 0
        Me.lblCB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(8, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "成  本"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(176, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "股  数"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.Transparent
        Me.lblCount.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.lblCount.Location = New System.Drawing.Point(240, 136)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(100, 16)
        Me.lblCount.TabIndex = 0
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbStock
        '
        Me.lbStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStock.ItemHeight = 12
        Me.lbStock.Location = New System.Drawing.Point(8, 8)
        Me.lbStock.Name = "lbStock"
        Me.lbStock.Size = New System.Drawing.Size(128, 242)
        Me.lbStock.TabIndex = 9
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDown.Location = New System.Drawing.Point(136, 168)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(16, 24)
        Me.btnDown.TabIndex = 8
        Me.btnDown.Text = "↓"
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUp.Location = New System.Drawing.Point(136, 72)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(16, 24)
        Me.btnUp.TabIndex = 7
        Me.btnUp.Text = "↑"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(304, 216)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "修  改"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(416, 216)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 11
        Me.btnDelete.Text = "删  除"
        '
        'lbStockTmp
        '
        Me.lbStockTmp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStockTmp.ItemHeight = 12
        Me.lbStockTmp.Location = New System.Drawing.Point(142, 206)
        Me.lbStockTmp.Name = "lbStockTmp"
        Me.lbStockTmp.Size = New System.Drawing.Size(11, 38)
        Me.lbStockTmp.TabIndex = 15
        Me.lbStockTmp.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.groupZS)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(530, 254)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "关注指数"
        '
        'groupZS
        '
        Me.groupZS.Controls.Add(Me.CheckBox22)
        Me.groupZS.Controls.Add(Me.CheckBox21)
        Me.groupZS.Controls.Add(Me.CheckBox1)
        Me.groupZS.Controls.Add(Me.CheckBox2)
        Me.groupZS.Controls.Add(Me.CheckBox3)
        Me.groupZS.Controls.Add(Me.CheckBox4)
        Me.groupZS.Controls.Add(Me.CheckBox5)
        Me.groupZS.Controls.Add(Me.CheckBox6)
        Me.groupZS.Controls.Add(Me.CheckBox7)
        Me.groupZS.Controls.Add(Me.CheckBox8)
        Me.groupZS.Controls.Add(Me.CheckBox9)
        Me.groupZS.Controls.Add(Me.CheckBox10)
        Me.groupZS.Controls.Add(Me.CheckBox11)
        Me.groupZS.Controls.Add(Me.CheckBox12)
        Me.groupZS.Controls.Add(Me.CheckBox13)
        Me.groupZS.Controls.Add(Me.CheckBox14)
        Me.groupZS.Controls.Add(Me.CheckBox15)
        Me.groupZS.Controls.Add(Me.CheckBox16)
        Me.groupZS.Controls.Add(Me.CheckBox17)
        Me.groupZS.Controls.Add(Me.CheckBox18)
        Me.groupZS.Controls.Add(Me.CheckBox19)
        Me.groupZS.Controls.Add(Me.CheckBox20)
        Me.groupZS.Controls.Add(Me.CheckBox23)
        Me.groupZS.Controls.Add(Me.CheckBox24)
        Me.groupZS.Controls.Add(Me.CheckBox25)
        Me.groupZS.Controls.Add(Me.CheckBox26)
        Me.groupZS.Controls.Add(Me.CheckBox27)
        Me.groupZS.Controls.Add(Me.CheckBox28)
        Me.groupZS.Controls.Add(Me.CheckBox29)
        Me.groupZS.Controls.Add(Me.CheckBox30)
        Me.groupZS.Controls.Add(Me.CheckBox31)
        Me.groupZS.Controls.Add(Me.CheckBox32)
        Me.groupZS.Controls.Add(Me.CheckBox33)
        Me.groupZS.Controls.Add(Me.CheckBox34)
        Me.groupZS.Controls.Add(Me.CheckBox35)
        Me.groupZS.Controls.Add(Me.CheckBox36)
        Me.groupZS.Controls.Add(Me.CheckBox37)
        Me.groupZS.Controls.Add(Me.CheckBox38)
        Me.groupZS.Controls.Add(Me.CheckBox39)
        Me.groupZS.Controls.Add(Me.CheckBox40)
        Me.groupZS.Controls.Add(Me.CheckBox41)
        Me.groupZS.Controls.Add(Me.CheckBox42)
        Me.groupZS.Controls.Add(Me.CheckBox43)
        Me.groupZS.Controls.Add(Me.CheckBox44)
        Me.groupZS.Controls.Add(Me.CheckBox45)
        Me.groupZS.Controls.Add(Me.CheckBox46)
        Me.groupZS.Controls.Add(Me.CheckBox47)
        Me.groupZS.Controls.Add(Me.CheckBox48)
        Me.groupZS.Controls.Add(Me.CheckBox49)
        Me.groupZS.Controls.Add(Me.CheckBox50)
        Me.groupZS.Controls.Add(Me.CheckBox51)
        Me.groupZS.Controls.Add(Me.CheckBox52)
        Me.groupZS.Location = New System.Drawing.Point(16, 8)
        Me.groupZS.Name = "groupZS"
        Me.groupZS.Size = New System.Drawing.Size(504, 240)
        Me.groupZS.TabIndex = 15
        Me.groupZS.TabStop = False
        '
        'CheckBox22
        '
        Me.CheckBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox22.Location = New System.Drawing.Point(176, 136)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox22.TabIndex = 0
        Me.CheckBox22.Tag = "sz399004"
        Me.CheckBox22.Text = "深证100R"
        '
        'CheckBox21
        '
        Me.CheckBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox21.Location = New System.Drawing.Point(96, 136)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox21.TabIndex = 0
        Me.CheckBox21.Tag = "sz399003"
        Me.CheckBox21.Text = "成份Ｂ指"
        '
        'CheckBox1
        '
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox1.Location = New System.Drawing.Point(8, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Tag = "sh000001"
        Me.CheckBox1.Text = "上证指数"
        '
        'CheckBox2
        '
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox2.Location = New System.Drawing.Point(96, 16)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Tag = "sh000002"
        Me.CheckBox2.Text = "Ａ股指数"
        '
        'CheckBox3
        '
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox3.Location = New System.Drawing.Point(176, 16)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Tag = "sh000003"
        Me.CheckBox3.Text = "Ｂ股指数"
        '
        'CheckBox4
        '
        Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox4.Location = New System.Drawing.Point(256, 16)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox4.TabIndex = 0
        Me.CheckBox4.Tag = "sh000004"
        Me.CheckBox4.Text = "工业指数"
        '
        'CheckBox5
        '
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox5.Location = New System.Drawing.Point(96, 160)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.Tag = "sh000007"
        Me.CheckBox5.Text = "公用指数"
        '
        'CheckBox6
        '
        Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox6.Location = New System.Drawing.Point(256, 112)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Tag = "sh000005"
        Me.CheckBox6.Text = "商业指数"
        '
        'CheckBox7
        '
        Me.CheckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox7.Location = New System.Drawing.Point(336, 88)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Tag = "sh000006"
        Me.CheckBox7.Text = "沪地产指数"
        '
        'CheckBox8
        '
        Me.CheckBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox8.Location = New System.Drawing.Point(256, 40)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox8.TabIndex = 0
        Me.CheckBox8.Tag = "sh000008"
        Me.CheckBox8.Text = "综合指数"
        '
        'CheckBox9
        '
        Me.CheckBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox9.Location = New System.Drawing.Point(96, 64)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox9.TabIndex = 0
        Me.CheckBox9.Tag = "sh000011"
        Me.CheckBox9.Text = "基金指数"
        '
        'CheckBox10
        '
        Me.CheckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox10.Location = New System.Drawing.Point(8, 64)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox10.TabIndex = 0
        Me.CheckBox10.Tag = "sh000010"
        Me.CheckBox10.Text = "上证180"
        '
        'CheckBox11
        '
        Me.CheckBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox11.Location = New System.Drawing.Point(176, 64)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox11.TabIndex = 0
        Me.CheckBox11.Tag = "sh000012"
        Me.CheckBox11.Text = "国债指数"
        '
        'CheckBox12
        '
        Me.CheckBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox12.Location = New System.Drawing.Point(256, 64)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Tag = "sh000013"
        Me.CheckBox12.Text = "企债指数"
        '
        'CheckBox13
        '
        Me.CheckBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox13.Location = New System.Drawing.Point(256, 88)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox13.TabIndex = 0
        Me.CheckBox13.Tag = "sh000300"
        Me.CheckBox13.Text = "沪深300"
        '
        'CheckBox14
        '
        Me.CheckBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox14.Location = New System.Drawing.Point(176, 88)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox14.TabIndex = 0
        Me.CheckBox14.Tag = "sh000017"
        Me.CheckBox14.Text = "新综指"
        '
        'CheckBox15
        '
        Me.CheckBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox15.Location = New System.Drawing.Point(8, 88)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox15.TabIndex = 0
        Me.CheckBox15.Tag = "sh000015"
        Me.CheckBox15.Text = "红利指数"
        '
        'CheckBox16
        '
        Me.CheckBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox16.Location = New System.Drawing.Point(96, 88)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox16.TabIndex = 0
        Me.CheckBox16.Tag = "sh000016"
        Me.CheckBox16.Text = "上证５０"
        '
        'CheckBox17
        '
        Me.CheckBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox17.Location = New System.Drawing.Point(8, 112)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox17.TabIndex = 0
        Me.CheckBox17.Tag = "sh000901"
        Me.CheckBox17.Text = "小康指数"
        '
        'CheckBox18
        '
        Me.CheckBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox18.Location = New System.Drawing.Point(176, 112)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox18.TabIndex = 0
        Me.CheckBox18.Tag = "sh000903"
        Me.CheckBox18.Text = "中证100"
        '
        'CheckBox19
        '
        Me.CheckBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox19.Location = New System.Drawing.Point(8, 40)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox19.TabIndex = 0
        Me.CheckBox19.Tag = "sz399001"
        Me.CheckBox19.Text = "深证成指"
        '
        'CheckBox20
        '
        Me.CheckBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox20.Location = New System.Drawing.Point(96, 112)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox20.TabIndex = 0
        Me.CheckBox20.Tag = "sh000902"
        Me.CheckBox20.Text = "中证流通"
        '
        'CheckBox23
        '
        Me.CheckBox23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox23.Location = New System.Drawing.Point(8, 136)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox23.TabIndex = 0
        Me.CheckBox23.Tag = "sz399002"
        Me.CheckBox23.Text = "成份Ａ指"
        '
        'CheckBox24
        '
        Me.CheckBox24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox24.Location = New System.Drawing.Point(256, 136)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox24.TabIndex = 0
        Me.CheckBox24.Tag = "sz399100"
        Me.CheckBox24.Text = "新指数"
        '
        'CheckBox25
        '
        Me.CheckBox25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox25.Location = New System.Drawing.Point(256, 160)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox25.TabIndex = 0
        Me.CheckBox25.Tag = "sz399108"
        Me.CheckBox25.Text = "深证Ｂ指"
        '
        'CheckBox26
        '
        Me.CheckBox26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox26.Location = New System.Drawing.Point(8, 160)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox26.TabIndex = 0
        Me.CheckBox26.Tag = "sz399101"
        Me.CheckBox26.Text = "中小板指"
        '
        'CheckBox27
        '
        Me.CheckBox27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox27.Location = New System.Drawing.Point(176, 160)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox27.TabIndex = 0
        Me.CheckBox27.Tag = "sz399107"
        Me.CheckBox27.Text = "深证Ａ指"
        '
        'CheckBox28
        '
        Me.CheckBox28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox28.Location = New System.Drawing.Point(96, 40)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox28.TabIndex = 0
        Me.CheckBox28.Tag = "sz399106"
        Me.CheckBox28.Text = "深证综指"
        '
        'CheckBox29
        '
        Me.CheckBox29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox29.Location = New System.Drawing.Point(256, 184)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox29.TabIndex = 0
        Me.CheckBox29.Tag = "sz399131"
        Me.CheckBox29.Text = "食品指数"
        '
        'CheckBox30
        '
        Me.CheckBox30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox30.Location = New System.Drawing.Point(8, 184)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox30.TabIndex = 0
        Me.CheckBox30.Tag = "sz399110"
        Me.CheckBox30.Text = "农林指数"
        '
        'CheckBox31
        '
        Me.CheckBox31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox31.Location = New System.Drawing.Point(176, 184)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox31.TabIndex = 0
        Me.CheckBox31.Tag = "sz399130"
        Me.CheckBox31.Text = "制造指数"
        '
        'CheckBox32
        '
        Me.CheckBox32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox32.Location = New System.Drawing.Point(96, 184)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox32.TabIndex = 0
        Me.CheckBox32.Tag = "sz399120"
        Me.CheckBox32.Text = "采掘指数"
        '
        'CheckBox33
        '
        Me.CheckBox33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox33.Location = New System.Drawing.Point(8, 208)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox33.TabIndex = 0
        Me.CheckBox33.Tag = "sz399135"
        Me.CheckBox33.Text = "石化指数"
        '
        'CheckBox34
        '
        Me.CheckBox34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox34.Location = New System.Drawing.Point(256, 208)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox34.TabIndex = 0
        Me.CheckBox34.Tag = "sz399132"
        Me.CheckBox34.Text = "纺织指数"
        '
        'CheckBox35
        '
        Me.CheckBox35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox35.Location = New System.Drawing.Point(96, 208)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox35.TabIndex = 0
        Me.CheckBox35.Tag = "sz399134"
        Me.CheckBox35.Text = "造纸指数"
        '
        'CheckBox36
        '
        Me.CheckBox36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox36.Location = New System.Drawing.Point(176, 208)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox36.TabIndex = 0
        Me.CheckBox36.Tag = "sz399133"
        Me.CheckBox36.Text = "木材指数"
        '
        'CheckBox37
        '
        Me.CheckBox37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox37.Location = New System.Drawing.Point(424, 16)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox37.TabIndex = 0
        Me.CheckBox37.Tag = "sz399137"
        Me.CheckBox37.Text = "金属指数"
        '
        'CheckBox38
        '
        Me.CheckBox38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox38.Location = New System.Drawing.Point(424, 112)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox38.TabIndex = 0
        Me.CheckBox38.Tag = "sz399136"
        Me.CheckBox38.Text = "电子指数"
        '
        'CheckBox39
        '
        Me.CheckBox39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox39.Location = New System.Drawing.Point(336, 16)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox39.TabIndex = 0
        Me.CheckBox39.Tag = "sz399139"
        Me.CheckBox39.Text = "医药指数"
        '
        'CheckBox40
        '
        Me.CheckBox40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox40.Location = New System.Drawing.Point(336, 112)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox40.TabIndex = 0
        Me.CheckBox40.Tag = "sz399138"
        Me.CheckBox40.Text = "机械指数"
        '
        'CheckBox41
        '
        Me.CheckBox41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox41.Location = New System.Drawing.Point(424, 136)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox41.TabIndex = 0
        Me.CheckBox41.Tag = "sz399140"
        Me.CheckBox41.Text = "水电指数"
        '
        'CheckBox42
        '
        Me.CheckBox42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox42.Location = New System.Drawing.Point(336, 40)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox42.TabIndex = 0
        Me.CheckBox42.Tag = "sz399170"
        Me.CheckBox42.Text = "IT指数"
        '
        'CheckBox43
        '
        Me.CheckBox43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox43.Location = New System.Drawing.Point(336, 136)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox43.TabIndex = 0
        Me.CheckBox43.Tag = "sz399160"
        Me.CheckBox43.Text = "运输指数"
        '
        'CheckBox44
        '
        Me.CheckBox44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox44.Location = New System.Drawing.Point(424, 40)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox44.TabIndex = 0
        Me.CheckBox44.Tag = "sz399150"
        Me.CheckBox44.Text = "建筑指数"
        '
        'CheckBox45
        '
        Me.CheckBox45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox45.Location = New System.Drawing.Point(424, 64)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox45.TabIndex = 0
        Me.CheckBox45.Tag = "sz399190"
        Me.CheckBox45.Text = "金融指数"
        '
        'CheckBox46
        '
        Me.CheckBox46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox46.Location = New System.Drawing.Point(336, 64)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox46.TabIndex = 0
        Me.CheckBox46.Tag = "sz399200"
        Me.CheckBox46.Text = "深地产指数"
        '
        'CheckBox47
        '
        Me.CheckBox47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox47.Location = New System.Drawing.Point(336, 160)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox47.TabIndex = 0
        Me.CheckBox47.Tag = "sz399210"
        Me.CheckBox47.Text = "服务指数"
        '
        'CheckBox48
        '
        Me.CheckBox48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox48.Location = New System.Drawing.Point(424, 160)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox48.TabIndex = 0
        Me.CheckBox48.Tag = "sz399180"
        Me.CheckBox48.Text = "批零指数"
        '
        'CheckBox49
        '
        Me.CheckBox49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox49.Location = New System.Drawing.Point(336, 184)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox49.TabIndex = 0
        Me.CheckBox49.Tag = "sz399305"
        Me.CheckBox49.Text = "基金指数"
        '
        'CheckBox50
        '
        Me.CheckBox50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox50.Location = New System.Drawing.Point(176, 40)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox50.TabIndex = 0
        Me.CheckBox50.Tag = "sz399300"
        Me.CheckBox50.Text = "沪深300"
        '
        'CheckBox51
        '
        Me.CheckBox51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox51.Location = New System.Drawing.Point(424, 88)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox51.TabIndex = 0
        Me.CheckBox51.Tag = "sz399230"
        Me.CheckBox51.Text = "综企指数"
        '
        'CheckBox52
        '
        Me.CheckBox52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox52.Location = New System.Drawing.Point(424, 184)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(72, 24)
        Me.CheckBox52.TabIndex = 0
        Me.CheckBox52.Tag = "sz399220"
        Me.CheckBox52.Text = "传播指数"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(368, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "取  消"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(232, 296)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 36
        Me.btnOK.Text = "确  认"
        '
        'btnAlert
        '
        Me.btnAlert.Location = New System.Drawing.Point(96, 296)
        Me.btnAlert.Name = "btnAlert"
        Me.btnAlert.Size = New System.Drawing.Size(75, 23)
        Me.btnAlert.TabIndex = 39
        Me.btnAlert.Text = "股票预警"
        '
        'frmStockSetup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(538, 338)
        Me.Controls.Add(Me.btnAlert)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStockSetup"
        Me.Text = "关注股票设置"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.groupZS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents groupZS As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents lbStock As System.Windows.Forms.ListBox
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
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
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents lblLow As System.Windows.Forms.Label
    Friend WithEvents lblBuy As System.Windows.Forms.Label
    Friend WithEvents lblCjl As System.Windows.Forms.Label
    Friend WithEvents lblSell As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblhigh As System.Windows.Forms.Label
    Friend WithEvents lblCje As System.Windows.Forms.Label
    Friend WithEvents lblYestoday As System.Windows.Forms.Label
    Friend WithEvents lblGain As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblGainLv As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblStock As System.Windows.Forms.Label
    Friend WithEvents lblCB As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnAlert As System.Windows.Forms.Button
    Friend WithEvents lbStockTmp As System.Windows.Forms.ListBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblCode As System.Windows.Forms.Label
End Class

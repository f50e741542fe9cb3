Partial Class frmSetup
    Inherits System.Windows.Forms.Form

    '窗体重写 Dispose，以清理组件列表。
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

    Friend WithEvents lbStock As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents btnAlert As System.Windows.Forms.Button
    Friend WithEvents cbStockName As System.Windows.Forms.CheckBox
    Friend WithEvents cbOpacity As System.Windows.Forms.CheckBox
    Friend WithEvents lblFresh As System.Windows.Forms.Label
    Friend WithEvents lblScroll As System.Windows.Forms.Label
    Friend WithEvents lblOpacity As System.Windows.Forms.Label
    Friend WithEvents tbOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents tbScroll As System.Windows.Forms.TrackBar
    Friend WithEvents tbFresh As System.Windows.Forms.TrackBar
    Friend WithEvents btnDapan As System.Windows.Forms.Button
    Friend WithEvents rbType1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbType2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAlertStyle As System.Windows.Forms.ComboBox
    Friend WithEvents chkAlert As System.Windows.Forms.CheckBox
    Friend WithEvents btnBBS As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtKey2 As System.Windows.Forms.TextBox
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
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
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
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbType3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbStockTmp As System.Windows.Forms.ListBox
    Friend WithEvents txtCostPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtCount As System.Windows.Forms.TextBox
    Friend WithEvents groupZS As System.Windows.Forms.GroupBox
    Friend WithEvents imgSH As System.Windows.Forms.PictureBox
    Friend WithEvents chkCode As System.Windows.Forms.CheckBox
    Friend WithEvents chkName As System.Windows.Forms.CheckBox
    Friend WithEvents chkYestoday As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrice As System.Windows.Forms.CheckBox
    Friend WithEvents chkHigh As System.Windows.Forms.CheckBox
    Friend WithEvents chkLow As System.Windows.Forms.CheckBox
    Friend WithEvents chkZdf As System.Windows.Forms.CheckBox
    Friend WithEvents chkZde As System.Windows.Forms.CheckBox
    Friend WithEvents chkBuy As System.Windows.Forms.CheckBox
    Friend WithEvents chkGain As System.Windows.Forms.CheckBox
    Friend WithEvents chkGainlv As System.Windows.Forms.CheckBox
    Friend WithEvents chkSell As System.Windows.Forms.CheckBox
    Friend WithEvents groupColumn As System.Windows.Forms.GroupBox
    Friend WithEvents SkinCollectionItem1 As Sunisoft.IrisSkin.SkinCollectionItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSetup))
        Me.lbStock = New System.Windows.Forms.ListBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnDapan = New System.Windows.Forms.Button
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.chkAlert = New System.Windows.Forms.CheckBox
        Me.cmbStyle = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.rbType2 = New System.Windows.Forms.RadioButton
        Me.rbType1 = New System.Windows.Forms.RadioButton
        Me.lblFresh = New System.Windows.Forms.Label
        Me.tbOpacity = New System.Windows.Forms.TrackBar
        Me.cbOpacity = New System.Windows.Forms.CheckBox
        Me.cbStockName = New System.Windows.Forms.CheckBox
        Me.tbScroll = New System.Windows.Forms.TrackBar
        Me.tbFresh = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblScroll = New System.Windows.Forms.Label
        Me.lblOpacity = New System.Windows.Forms.Label
        Me.cmbAlertStyle = New System.Windows.Forms.ComboBox
        Me.btnAlert = New System.Windows.Forms.Button
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnBBS = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.imgSH = New System.Windows.Forms.PictureBox
        Me.lbStockTmp = New System.Windows.Forms.ListBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCostPrice = New System.Windows.Forms.TextBox
        Me.txtCount = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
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
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.groupColumn = New System.Windows.Forms.GroupBox
        Me.chkCode = New System.Windows.Forms.CheckBox
        Me.chkName = New System.Windows.Forms.CheckBox
        Me.chkYestoday = New System.Windows.Forms.CheckBox
        Me.chkPrice = New System.Windows.Forms.CheckBox
        Me.chkHigh = New System.Windows.Forms.CheckBox
        Me.chkLow = New System.Windows.Forms.CheckBox
        Me.chkZdf = New System.Windows.Forms.CheckBox
        Me.chkZde = New System.Windows.Forms.CheckBox
        Me.chkBuy = New System.Windows.Forms.CheckBox
        Me.chkGain = New System.Windows.Forms.CheckBox
        Me.chkGainlv = New System.Windows.Forms.CheckBox
        Me.chkSell = New System.Windows.Forms.CheckBox
        Me.rbType3 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtKey2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbKey1 = New System.Windows.Forms.ComboBox
        Me.SkinCollectionItem1 = New Sunisoft.IrisSkin.SkinCollectionItem
        CType(Me.tbOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbScroll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbFresh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.groupZS.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.groupColumn.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbStock
        '
        Me.lbStock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStock.ItemHeight = 12
        Me.lbStock.Location = New System.Drawing.Point(8, 24)
        Me.lbStock.Name = "lbStock"
        Me.lbStock.Size = New System.Drawing.Size(128, 254)
        Me.lbStock.TabIndex = 6
        '
        'btnAdd
        '
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(176, 144)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "添加"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Enabled = False
        Me.txtName.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtName.Location = New System.Drawing.Point(288, 32)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(72, 21)
        Me.txtName.TabIndex = 4
        Me.txtName.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(256, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(168, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "代码"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEdit
        '
        Me.btnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEdit.Location = New System.Drawing.Point(224, 144)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(40, 24)
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "修改"
        '
        'btnDel
        '
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDel.Location = New System.Drawing.Point(272, 144)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(40, 24)
        Me.btnDel.TabIndex = 5
        Me.btnDel.Text = "删除"
        '
        'btnDapan
        '
        Me.btnDapan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDapan.Location = New System.Drawing.Point(320, 144)
        Me.btnDapan.Name = "btnDapan"
        Me.btnDapan.Size = New System.Drawing.Size(40, 24)
        Me.btnDapan.TabIndex = 5
        Me.btnDapan.Text = "大盘"
        '
        'txtCode
        '
        Me.txtCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCode.Enabled = False
        Me.txtCode.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtCode.Location = New System.Drawing.Point(200, 32)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(56, 21)
        Me.txtCode.TabIndex = 4
        Me.txtCode.Text = ""
        '
        'btnUp
        '
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUp.Location = New System.Drawing.Point(136, 88)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(16, 24)
        Me.btnUp.TabIndex = 5
        Me.btnUp.Text = "↑"
        '
        'btnDown
        '
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDown.Location = New System.Drawing.Point(136, 184)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(16, 24)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "↓"
        '
        'chkAlert
        '
        Me.chkAlert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAlert.Location = New System.Drawing.Point(16, 104)
        Me.chkAlert.Name = "chkAlert"
        Me.chkAlert.TabIndex = 12
        Me.chkAlert.Text = "激活股价预警"
        '
        'cmbStyle
        '
        Me.cmbStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStyle.Items.AddRange(New Object() {"朴素风格", "风格一", "风格二"})
        Me.cmbStyle.Location = New System.Drawing.Point(136, 288)
        Me.cmbStyle.Name = "cmbStyle"
        Me.cmbStyle.Size = New System.Drawing.Size(88, 20)
        Me.cmbStyle.TabIndex = 11
        Me.cmbStyle.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "显示风格"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'rbType2
        '
        Me.rbType2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbType2.Location = New System.Drawing.Point(200, 304)
        Me.rbType2.Name = "rbType2"
        Me.rbType2.Size = New System.Drawing.Size(72, 24)
        Me.rbType2.TabIndex = 9
        Me.rbType2.Text = "横向滚动"
        Me.rbType2.Visible = False
        '
        'rbType1
        '
        Me.rbType1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbType1.Location = New System.Drawing.Point(120, 304)
        Me.rbType1.Name = "rbType1"
        Me.rbType1.Size = New System.Drawing.Size(72, 24)
        Me.rbType1.TabIndex = 8
        Me.rbType1.Text = "纵向滚动"
        Me.rbType1.Visible = False
        '
        'lblFresh
        '
        Me.lblFresh.Location = New System.Drawing.Point(328, 24)
        Me.lblFresh.Name = "lblFresh"
        Me.lblFresh.Size = New System.Drawing.Size(40, 23)
        Me.lblFresh.TabIndex = 7
        Me.lblFresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbOpacity
        '
        Me.tbOpacity.Location = New System.Drawing.Point(96, 56)
        Me.tbOpacity.Maximum = 100
        Me.tbOpacity.Minimum = 20
        Me.tbOpacity.Name = "tbOpacity"
        Me.tbOpacity.Size = New System.Drawing.Size(224, 45)
        Me.tbOpacity.TabIndex = 6
        Me.tbOpacity.TickFrequency = 10
        Me.tbOpacity.Value = 20
        '
        'cbOpacity
        '
        Me.cbOpacity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOpacity.Location = New System.Drawing.Point(16, 64)
        Me.cbOpacity.Name = "cbOpacity"
        Me.cbOpacity.TabIndex = 5
        Me.cbOpacity.Text = "透明窗口"
        '
        'cbStockName
        '
        Me.cbStockName.Checked = True
        Me.cbStockName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbStockName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbStockName.Location = New System.Drawing.Point(248, 288)
        Me.cbStockName.Name = "cbStockName"
        Me.cbStockName.TabIndex = 4
        Me.cbStockName.Text = "显示股票名称"
        Me.cbStockName.Visible = False
        '
        'tbScroll
        '
        Me.tbScroll.LargeChange = 25
        Me.tbScroll.Location = New System.Drawing.Point(96, 320)
        Me.tbScroll.Maximum = 100
        Me.tbScroll.Minimum = 10
        Me.tbScroll.Name = "tbScroll"
        Me.tbScroll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tbScroll.Size = New System.Drawing.Size(224, 45)
        Me.tbScroll.SmallChange = 30
        Me.tbScroll.TabIndex = 3
        Me.tbScroll.TickFrequency = 30
        Me.tbScroll.Value = 10
        Me.tbScroll.Visible = False
        '
        'tbFresh
        '
        Me.tbFresh.Location = New System.Drawing.Point(96, 13)
        Me.tbFresh.Maximum = 100000
        Me.tbFresh.Minimum = 5000
        Me.tbFresh.Name = "tbFresh"
        Me.tbFresh.Size = New System.Drawing.Size(224, 45)
        Me.tbFresh.SmallChange = 10000
        Me.tbFresh.TabIndex = 2
        Me.tbFresh.TickFrequency = 5000
        Me.tbFresh.Value = 5000
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Location = New System.Drawing.Point(16, 328)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "滚动速度"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Location = New System.Drawing.Point(16, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "数据刷新速度"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScroll
        '
        Me.lblScroll.Location = New System.Drawing.Point(328, 328)
        Me.lblScroll.Name = "lblScroll"
        Me.lblScroll.Size = New System.Drawing.Size(40, 23)
        Me.lblScroll.TabIndex = 7
        Me.lblScroll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblScroll.Visible = False
        '
        'lblOpacity
        '
        Me.lblOpacity.Location = New System.Drawing.Point(328, 64)
        Me.lblOpacity.Name = "lblOpacity"
        Me.lblOpacity.Size = New System.Drawing.Size(40, 23)
        Me.lblOpacity.TabIndex = 7
        Me.lblOpacity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAlertStyle
        '
        Me.cmbAlertStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlertStyle.Items.AddRange(New Object() {"仿MSN消息窗口报警", "股票机小精灵报警(1)", "股票机小精灵报警(2)", "弹出窗口报警"})
        Me.cmbAlertStyle.Location = New System.Drawing.Point(136, 104)
        Me.cmbAlertStyle.Name = "cmbAlertStyle"
        Me.cmbAlertStyle.Size = New System.Drawing.Size(136, 20)
        Me.cmbAlertStyle.TabIndex = 11
        '
        'btnAlert
        '
        Me.btnAlert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAlert.Location = New System.Drawing.Point(280, 104)
        Me.btnAlert.Name = "btnAlert"
        Me.btnAlert.Size = New System.Drawing.Size(40, 24)
        Me.btnAlert.TabIndex = 8
        Me.btnAlert.Text = "设置"
        '
        'btnSubmit
        '
        Me.btnSubmit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSubmit.Location = New System.Drawing.Point(160, 400)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(72, 24)
        Me.btnSubmit.TabIndex = 9
        Me.btnSubmit.Text = "确 认"
        '
        'btnCancel
        '
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(64, 400)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "取 消"
        '
        'btnBBS
        '
        Me.btnBBS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBBS.ForeColor = System.Drawing.Color.Red
        Me.btnBBS.Image = CType(resources.GetObject("btnBBS.Image"), System.Drawing.Image)
        Me.btnBBS.Location = New System.Drawing.Point(256, 400)
        Me.btnBBS.Name = "btnBBS"
        Me.btnBBS.Size = New System.Drawing.Size(88, 24)
        Me.btnBBS.TabIndex = 9
        Me.btnBBS.Text = "心系   汶川"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(394, 384)
        Me.TabControl1.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.imgSH)
        Me.TabPage1.Controls.Add(Me.lbStockTmp)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.btnDel)
        Me.TabPage1.Controls.Add(Me.lbStock)
        Me.TabPage1.Controls.Add(Me.btnDapan)
        Me.TabPage1.Controls.Add(Me.btnDown)
        Me.TabPage1.Controls.Add(Me.btnUp)
        Me.TabPage1.Controls.Add(Me.txtCode)
        Me.TabPage1.Controls.Add(Me.btnAdd)
        Me.TabPage1.Controls.Add(Me.txtName)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.btnEdit)
        Me.TabPage1.Controls.Add(Me.txtCostPrice)
        Me.TabPage1.Controls.Add(Me.txtCount)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(386, 367)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "股票"
        '
        'imgSH
        '
        Me.imgSH.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.imgSH.Location = New System.Drawing.Point(160, 192)
        Me.imgSH.Name = "imgSH"
        Me.imgSH.Size = New System.Drawing.Size(215, 150)
        Me.imgSH.TabIndex = 15
        Me.imgSH.TabStop = False
        '
        'lbStockTmp
        '
        Me.lbStockTmp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbStockTmp.ItemHeight = 12
        Me.lbStockTmp.Location = New System.Drawing.Point(16, 312)
        Me.lbStockTmp.Name = "lbStockTmp"
        Me.lbStockTmp.Size = New System.Drawing.Size(128, 38)
        Me.lbStockTmp.TabIndex = 14
        Me.lbStockTmp.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(168, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "购入股数"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(168, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 23)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "成本价格"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCostPrice
        '
        Me.txtCostPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCostPrice.Enabled = False
        Me.txtCostPrice.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtCostPrice.Location = New System.Drawing.Point(232, 72)
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.Size = New System.Drawing.Size(80, 21)
        Me.txtCostPrice.TabIndex = 4
        Me.txtCostPrice.Text = ""
        Me.txtCostPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCount
        '
        Me.txtCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCount.Enabled = False
        Me.txtCount.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtCount.Location = New System.Drawing.Point(232, 104)
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Size = New System.Drawing.Size(80, 21)
        Me.txtCount.TabIndex = 4
        Me.txtCount.Text = ""
        Me.txtCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.groupZS)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(386, 367)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "关注指数"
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
        Me.groupZS.Location = New System.Drawing.Point(16, 16)
        Me.groupZS.Name = "groupZS"
        Me.groupZS.Size = New System.Drawing.Size(352, 336)
        Me.groupZS.TabIndex = 13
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
        Me.CheckBox7.Location = New System.Drawing.Point(256, 304)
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
        Me.CheckBox33.Location = New System.Drawing.Point(256, 208)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox33.TabIndex = 0
        Me.CheckBox33.Tag = "sz399135"
        Me.CheckBox33.Text = "石化指数"
        '
        'CheckBox34
        '
        Me.CheckBox34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox34.Location = New System.Drawing.Point(8, 208)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox34.TabIndex = 0
        Me.CheckBox34.Tag = "sz399132"
        Me.CheckBox34.Text = "纺织指数"
        '
        'CheckBox35
        '
        Me.CheckBox35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox35.Location = New System.Drawing.Point(176, 208)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox35.TabIndex = 0
        Me.CheckBox35.Tag = "sz399134"
        Me.CheckBox35.Text = "造纸指数"
        '
        'CheckBox36
        '
        Me.CheckBox36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox36.Location = New System.Drawing.Point(96, 208)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox36.TabIndex = 0
        Me.CheckBox36.Tag = "sz399133"
        Me.CheckBox36.Text = "木材指数"
        '
        'CheckBox37
        '
        Me.CheckBox37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox37.Location = New System.Drawing.Point(96, 232)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox37.TabIndex = 0
        Me.CheckBox37.Tag = "sz399137"
        Me.CheckBox37.Text = "金属指数"
        '
        'CheckBox38
        '
        Me.CheckBox38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox38.Location = New System.Drawing.Point(8, 232)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox38.TabIndex = 0
        Me.CheckBox38.Tag = "sz399136"
        Me.CheckBox38.Text = "电子指数"
        '
        'CheckBox39
        '
        Me.CheckBox39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox39.Location = New System.Drawing.Point(256, 232)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox39.TabIndex = 0
        Me.CheckBox39.Tag = "sz399139"
        Me.CheckBox39.Text = "医药指数"
        '
        'CheckBox40
        '
        Me.CheckBox40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox40.Location = New System.Drawing.Point(176, 232)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox40.TabIndex = 0
        Me.CheckBox40.Tag = "sz399138"
        Me.CheckBox40.Text = "机械指数"
        '
        'CheckBox41
        '
        Me.CheckBox41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox41.Location = New System.Drawing.Point(8, 256)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox41.TabIndex = 0
        Me.CheckBox41.Tag = "sz399140"
        Me.CheckBox41.Text = "水电指数"
        '
        'CheckBox42
        '
        Me.CheckBox42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox42.Location = New System.Drawing.Point(256, 256)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox42.TabIndex = 0
        Me.CheckBox42.Tag = "sz399170"
        Me.CheckBox42.Text = "IT指数"
        '
        'CheckBox43
        '
        Me.CheckBox43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox43.Location = New System.Drawing.Point(176, 256)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox43.TabIndex = 0
        Me.CheckBox43.Tag = "sz399160"
        Me.CheckBox43.Text = "运输指数"
        '
        'CheckBox44
        '
        Me.CheckBox44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox44.Location = New System.Drawing.Point(96, 256)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox44.TabIndex = 0
        Me.CheckBox44.Tag = "sz399150"
        Me.CheckBox44.Text = "建筑指数"
        '
        'CheckBox45
        '
        Me.CheckBox45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox45.Location = New System.Drawing.Point(96, 280)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox45.TabIndex = 0
        Me.CheckBox45.Tag = "sz399190"
        Me.CheckBox45.Text = "金融指数"
        '
        'CheckBox46
        '
        Me.CheckBox46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox46.Location = New System.Drawing.Point(256, 280)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(88, 24)
        Me.CheckBox46.TabIndex = 0
        Me.CheckBox46.Tag = "sz399200"
        Me.CheckBox46.Text = "深地产指数"
        '
        'CheckBox47
        '
        Me.CheckBox47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox47.Location = New System.Drawing.Point(176, 280)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox47.TabIndex = 0
        Me.CheckBox47.Tag = "sz399210"
        Me.CheckBox47.Text = "服务指数"
        '
        'CheckBox48
        '
        Me.CheckBox48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox48.Location = New System.Drawing.Point(8, 280)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox48.TabIndex = 0
        Me.CheckBox48.Tag = "sz399180"
        Me.CheckBox48.Text = "批零指数"
        '
        'CheckBox49
        '
        Me.CheckBox49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox49.Location = New System.Drawing.Point(176, 304)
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
        Me.CheckBox51.Location = New System.Drawing.Point(96, 304)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox51.TabIndex = 0
        Me.CheckBox51.Tag = "sz399230"
        Me.CheckBox51.Text = "综企指数"
        '
        'CheckBox52
        '
        Me.CheckBox52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox52.Location = New System.Drawing.Point(8, 304)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox52.TabIndex = 0
        Me.CheckBox52.Tag = "sz399220"
        Me.CheckBox52.Text = "传播指数"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.groupColumn)
        Me.TabPage2.Controls.Add(Me.rbType3)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtKey2)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.chkAlert)
        Me.TabPage2.Controls.Add(Me.cmbStyle)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.rbType2)
        Me.TabPage2.Controls.Add(Me.rbType1)
        Me.TabPage2.Controls.Add(Me.lblFresh)
        Me.TabPage2.Controls.Add(Me.tbOpacity)
        Me.TabPage2.Controls.Add(Me.cbOpacity)
        Me.TabPage2.Controls.Add(Me.cbStockName)
        Me.TabPage2.Controls.Add(Me.tbScroll)
        Me.TabPage2.Controls.Add(Me.tbFresh)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.lblScroll)
        Me.TabPage2.Controls.Add(Me.lblOpacity)
        Me.TabPage2.Controls.Add(Me.cmbAlertStyle)
        Me.TabPage2.Controls.Add(Me.btnAlert)
        Me.TabPage2.Controls.Add(Me.cmbKey1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(386, 359)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "选项"
        '
        'groupColumn
        '
        Me.groupColumn.Controls.Add(Me.chkCode)
        Me.groupColumn.Controls.Add(Me.chkName)
        Me.groupColumn.Controls.Add(Me.chkYestoday)
        Me.groupColumn.Controls.Add(Me.chkPrice)
        Me.groupColumn.Controls.Add(Me.chkHigh)
        Me.groupColumn.Controls.Add(Me.chkLow)
        Me.groupColumn.Controls.Add(Me.chkZdf)
        Me.groupColumn.Controls.Add(Me.chkZde)
        Me.groupColumn.Controls.Add(Me.chkBuy)
        Me.groupColumn.Controls.Add(Me.chkGain)
        Me.groupColumn.Controls.Add(Me.chkGainlv)
        Me.groupColumn.Controls.Add(Me.chkSell)
        Me.groupColumn.Location = New System.Drawing.Point(16, 184)
        Me.groupColumn.Name = "groupColumn"
        Me.groupColumn.Size = New System.Drawing.Size(360, 104)
        Me.groupColumn.TabIndex = 17
        Me.groupColumn.TabStop = False
        Me.groupColumn.Text = "显示内容"
        '
        'chkCode
        '
        Me.chkCode.Location = New System.Drawing.Point(16, 24)
        Me.chkCode.Name = "chkCode"
        Me.chkCode.Size = New System.Drawing.Size(80, 24)
        Me.chkCode.TabIndex = 0
        Me.chkCode.Tag = "strCode"
        Me.chkCode.Text = "股票代码"
        '
        'chkName
        '
        Me.chkName.Location = New System.Drawing.Point(104, 24)
        Me.chkName.Name = "chkName"
        Me.chkName.Size = New System.Drawing.Size(80, 24)
        Me.chkName.TabIndex = 0
        Me.chkName.Tag = "strName"
        Me.chkName.Text = "股票名称"
        '
        'chkYestoday
        '
        Me.chkYestoday.Location = New System.Drawing.Point(192, 24)
        Me.chkYestoday.Name = "chkYestoday"
        Me.chkYestoday.Size = New System.Drawing.Size(80, 24)
        Me.chkYestoday.TabIndex = 0
        Me.chkYestoday.Tag = "strYestoday"
        Me.chkYestoday.Text = "昨收盘"
        '
        'chkPrice
        '
        Me.chkPrice.Location = New System.Drawing.Point(272, 24)
        Me.chkPrice.Name = "chkPrice"
        Me.chkPrice.Size = New System.Drawing.Size(80, 24)
        Me.chkPrice.TabIndex = 0
        Me.chkPrice.Tag = "strPrice"
        Me.chkPrice.Text = "当前价"
        '
        'chkHigh
        '
        Me.chkHigh.Location = New System.Drawing.Point(16, 48)
        Me.chkHigh.Name = "chkHigh"
        Me.chkHigh.Size = New System.Drawing.Size(80, 24)
        Me.chkHigh.TabIndex = 0
        Me.chkHigh.Tag = "strHigh"
        Me.chkHigh.Text = "最高价"
        '
        'chkLow
        '
        Me.chkLow.Location = New System.Drawing.Point(104, 48)
        Me.chkLow.Name = "chkLow"
        Me.chkLow.Size = New System.Drawing.Size(80, 24)
        Me.chkLow.TabIndex = 0
        Me.chkLow.Tag = "strLow"
        Me.chkLow.Text = "最低价"
        '
        'chkZdf
        '
        Me.chkZdf.Location = New System.Drawing.Point(272, 48)
        Me.chkZdf.Name = "chkZdf"
        Me.chkZdf.Size = New System.Drawing.Size(80, 24)
        Me.chkZdf.TabIndex = 0
        Me.chkZdf.Tag = "strZdf"
        Me.chkZdf.Text = "涨跌幅"
        '
        'chkZde
        '
        Me.chkZde.Location = New System.Drawing.Point(192, 48)
        Me.chkZde.Name = "chkZde"
        Me.chkZde.Size = New System.Drawing.Size(80, 24)
        Me.chkZde.TabIndex = 0
        Me.chkZde.Tag = "strZde"
        Me.chkZde.Text = "涨跌额"
        '
        'chkBuy
        '
        Me.chkBuy.Location = New System.Drawing.Point(16, 72)
        Me.chkBuy.Name = "chkBuy"
        Me.chkBuy.Size = New System.Drawing.Size(80, 24)
        Me.chkBuy.TabIndex = 0
        Me.chkBuy.Tag = "strBuy"
        Me.chkBuy.Text = "委买"
        '
        'chkGain
        '
        Me.chkGain.Location = New System.Drawing.Point(192, 72)
        Me.chkGain.Name = "chkGain"
        Me.chkGain.Size = New System.Drawing.Size(80, 24)
        Me.chkGain.TabIndex = 0
        Me.chkGain.Tag = "str_Gain"
        Me.chkGain.Text = "收益"
        '
        'chkGainlv
        '
        Me.chkGainlv.Location = New System.Drawing.Point(272, 72)
        Me.chkGainlv.Name = "chkGainlv"
        Me.chkGainlv.Size = New System.Drawing.Size(80, 24)
        Me.chkGainlv.TabIndex = 0
        Me.chkGainlv.Tag = "strGainlv"
        Me.chkGainlv.Text = "收益率"
        '
        'chkSell
        '
        Me.chkSell.Location = New System.Drawing.Point(104, 72)
        Me.chkSell.Name = "chkSell"
        Me.chkSell.Size = New System.Drawing.Size(80, 24)
        Me.chkSell.TabIndex = 0
        Me.chkSell.Tag = "strSell"
        Me.chkSell.Text = "委卖"
        '
        'rbType3
        '
        Me.rbType3.Checked = True
        Me.rbType3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbType3.Location = New System.Drawing.Point(280, 304)
        Me.rbType3.Name = "rbType3"
        Me.rbType3.Size = New System.Drawing.Size(64, 24)
        Me.rbType3.TabIndex = 16
        Me.rbType3.TabStop = True
        Me.rbType3.Text = "不滚动"
        Me.rbType3.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "滚动方式"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Visible = False
        '
        'txtKey2
        '
        Me.txtKey2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKey2.Location = New System.Drawing.Point(296, 144)
        Me.txtKey2.MaxLength = 1
        Me.txtKey2.Name = "txtKey2"
        Me.txtKey2.Size = New System.Drawing.Size(32, 21)
        Me.txtKey2.TabIndex = 14
        Me.txtKey2.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "BOSS键（隐藏界面和图标）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbKey1
        '
        Me.cmbKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKey1.Items.AddRange(New Object() {"Ctrl", "Alt", "Shift"})
        Me.cmbKey1.Location = New System.Drawing.Point(192, 144)
        Me.cmbKey1.Name = "cmbKey1"
        Me.cmbKey1.Size = New System.Drawing.Size(88, 20)
        Me.cmbKey1.TabIndex = 11
        '
        'SkinCollectionItem1
        '
        Me.SkinCollectionItem1.SkinPassword = Nothing
        Me.SkinCollectionItem1.SkinSteam = CType(resources.GetObject("SkinCollectionItem1.SkinSteam"), System.IO.MemoryStream)
        '
        'frmSetup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(394, 440)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.btnBBS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置"
        CType(Me.tbOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbScroll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbFresh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.groupZS.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.groupColumn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

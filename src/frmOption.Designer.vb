Partial Public Class frmOption
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOption))
        Me.groupColumn = New System.Windows.Forms.GroupBox()
        Me.chkCode = New System.Windows.Forms.CheckBox()
        Me.chkName = New System.Windows.Forms.CheckBox()
        Me.chkYestoday = New System.Windows.Forms.CheckBox()
        Me.chkPrice = New System.Windows.Forms.CheckBox()
        Me.chkHigh = New System.Windows.Forms.CheckBox()
        Me.chkLow = New System.Windows.Forms.CheckBox()
        Me.chkZdf = New System.Windows.Forms.CheckBox()
        Me.chkZde = New System.Windows.Forms.CheckBox()
        Me.chkBuy = New System.Windows.Forms.CheckBox()
        Me.chkGain = New System.Windows.Forms.CheckBox()
        Me.chkGainlv = New System.Windows.Forms.CheckBox()
        Me.chkSell = New System.Windows.Forms.CheckBox()
        Me.txtKey2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkAlert = New System.Windows.Forms.CheckBox()
        Me.lblFresh = New System.Windows.Forms.Label()
        Me.tbOpacity = New System.Windows.Forms.TrackBar()
        Me.cbOpacity = New System.Windows.Forms.CheckBox()
        Me.tbFresh = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOpacity = New System.Windows.Forms.Label()
        Me.cmbAlertStyle = New System.Windows.Forms.ComboBox()
        Me.btnAlert = New System.Windows.Forms.Button()
        Me.cmbKey1 = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.groupColumn.SuspendLayout()
        CType(Me.tbOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbFresh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.groupColumn.Location = New System.Drawing.Point(16, 176)
        Me.groupColumn.Name = "groupColumn"
        Me.groupColumn.Size = New System.Drawing.Size(360, 104)
        Me.groupColumn.TabIndex = 33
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
        'txtKey2
        '
        Me.txtKey2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKey2.Location = New System.Drawing.Point(296, 136)
        Me.txtKey2.MaxLength = 1
        Me.txtKey2.Name = "txtKey2"
        Me.txtKey2.Size = New System.Drawing.Size(32, 21)
        Me.txtKey2.TabIndex = 32
        Me.txtKey2.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 23)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "BOSS键（隐藏界面和图标）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAlert
        '
        Me.chkAlert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAlert.Location = New System.Drawing.Point(16, 96)
        Me.chkAlert.Name = "chkAlert"
        Me.chkAlert.TabIndex = 30
        Me.chkAlert.Text = "激活股价预警"
        '
        'lblFresh
        '
        Me.lblFresh.Location = New System.Drawing.Point(328, 16)
        Me.lblFresh.Name = "lblFresh"
        Me.lblFresh.Size = New System.Drawing.Size(40, 23)
        Me.lblFresh.TabIndex = 24
        Me.lblFresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbOpacity
        '
        Me.tbOpacity.Location = New System.Drawing.Point(96, 48)
        Me.tbOpacity.Maximum = 100
        Me.tbOpacity.Minimum = 20
        Me.tbOpacity.Name = "tbOpacity"
        Me.tbOpacity.Size = New System.Drawing.Size(224, 45)
        Me.tbOpacity.TabIndex = 22
        Me.tbOpacity.TickFrequency = 10
        Me.tbOpacity.Value = 20
        '
        'cbOpacity
        '
        Me.cbOpacity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbOpacity.Location = New System.Drawing.Point(16, 56)
        Me.cbOpacity.Name = "cbOpacity"
        Me.cbOpacity.TabIndex = 21
        Me.cbOpacity.Text = "透明窗口"
        '
        'tbFresh
        '
        Me.tbFresh.Location = New System.Drawing.Point(96, 8)
        Me.tbFresh.Maximum = 100000
        Me.tbFresh.Minimum = 5000
        Me.tbFresh.Name = "tbFresh"
        Me.tbFresh.Size = New System.Drawing.Size(224, 45)
        Me.tbFresh.SmallChange = 10000
        Me.tbFresh.TabIndex = 19
        Me.tbFresh.TickFrequency = 5000
        Me.tbFresh.Value = 5000
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Location = New System.Drawing.Point(16, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "数据刷新速度"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOpacity
        '
        Me.lblOpacity.Location = New System.Drawing.Point(328, 56)
        Me.lblOpacity.Name = "lblOpacity"
        Me.lblOpacity.Size = New System.Drawing.Size(40, 23)
        Me.lblOpacity.TabIndex = 23
        Me.lblOpacity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAlertStyle
        '
        Me.cmbAlertStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlertStyle.Items.AddRange(New Object() {"仿MSN消息窗口报警", "股票机小精灵报警(1)", "股票机小精灵报警(2)", "弹出窗口报警"})
        Me.cmbAlertStyle.Location = New System.Drawing.Point(136, 96)
        Me.cmbAlertStyle.Name = "cmbAlertStyle"
        Me.cmbAlertStyle.Size = New System.Drawing.Size(136, 20)
        Me.cmbAlertStyle.TabIndex = 29
        '
        'btnAlert
        '
        Me.btnAlert.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAlert.Location = New System.Drawing.Point(280, 96)
        Me.btnAlert.Name = "btnAlert"
        Me.btnAlert.Size = New System.Drawing.Size(40, 24)
        Me.btnAlert.TabIndex = 25
        Me.btnAlert.Text = "设置"
        '
        'cmbKey1
        '
        Me.cmbKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKey1.Items.AddRange(New Object() {"Ctrl", "Alt", "Shift"})
        Me.cmbKey1.Location = New System.Drawing.Point(192, 136)
        Me.cmbKey1.Name = "cmbKey1"
        Me.cmbKey1.Size = New System.Drawing.Size(88, 20)
        Me.cmbKey1.TabIndex = 27
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(80, 296)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 34
        Me.btnOK.Text = "确  认"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(216, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 35
        Me.btnCancel.Text = "取  消"
        '
        'frmOption
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(386, 336)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.groupColumn)
        Me.Controls.Add(Me.txtKey2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.chkAlert)
        Me.Controls.Add(Me.lblFresh)
        Me.Controls.Add(Me.tbOpacity)
        Me.Controls.Add(Me.cbOpacity)
        Me.Controls.Add(Me.tbFresh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblOpacity)
        Me.Controls.Add(Me.cmbAlertStyle)
        Me.Controls.Add(Me.btnAlert)
        Me.Controls.Add(Me.cmbKey1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOption"
        Me.Text = "系统选项"
        Me.groupColumn.ResumeLayout(False)
        CType(Me.tbOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbFresh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region
    Friend WithEvents groupColumn As System.Windows.Forms.GroupBox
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
    Friend WithEvents txtKey2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkAlert As System.Windows.Forms.CheckBox
    Friend WithEvents lblFresh As System.Windows.Forms.Label
    Friend WithEvents tbOpacity As System.Windows.Forms.TrackBar
    Friend WithEvents cbOpacity As System.Windows.Forms.CheckBox
    Friend WithEvents tbFresh As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOpacity As System.Windows.Forms.Label
    Friend WithEvents cmbAlertStyle As System.Windows.Forms.ComboBox
    Friend WithEvents btnAlert As System.Windows.Forms.Button
    Friend WithEvents cmbKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdd
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tcbCode As MTGCComboBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtCount As Compona.Windows.Forms.IntegerEditControl
    Friend WithEvents txtCostPrice As Compona.Windows.Forms.CurrencyEditControl
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAdd))
        Me.tcbCode = New MTGCComboBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtCount = New Compona.Windows.Forms.IntegerEditControl
        Me.txtCostPrice = New Compona.Windows.Forms.CurrencyEditControl
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'tcbCode
        '
        Me.tcbCode.BorderStyle = MTGCComboBox.TipiBordi.B3D
        Me.tcbCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.tcbCode.ColumnNum = 2
        Me.tcbCode.ColumnWidth = "60;70"
        Me.tcbCode.DisplayMember = "Text"
        Me.tcbCode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.tcbCode.DropDownArrowBackColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.tcbCode.DropDownBackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.tcbCode.DropDownForeColor = System.Drawing.Color.Black
        Me.tcbCode.DropDownStyle = MTGCComboBox.CustomDropDownStyle.CDSDefault
        Me.tcbCode.DropDownWidth = 130
        Me.tcbCode.GridLineColor = System.Drawing.Color.LightGray
        Me.tcbCode.GridLineHorizontal = False
        Me.tcbCode.GridLineVertical = False
        Me.tcbCode.HighlightBorderColor = System.Drawing.Color.Blue
        Me.tcbCode.HighlightBorderOnMouseEvents = True
        Me.tcbCode.LoadingType = MTGCComboBox.CaricamentoCombo.Manuale
        Me.tcbCode.Location = New System.Drawing.Point(48, 8)
        Me.tcbCode.ManagingFastMouseMoving = True
        Me.tcbCode.ManagingFastMouseMovingInterval = 30
        Me.tcbCode.MaxLength = 6
        Me.tcbCode.Name = "tcbCode"
        Me.tcbCode.NormalBorderColor = System.Drawing.Color.Black
        Me.tcbCode.Size = New System.Drawing.Size(60, 22)
        Me.tcbCode.TabIndex = 13
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Enabled = False
        Me.txtName.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtName.Location = New System.Drawing.Point(176, 8)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(80, 21)
        Me.txtName.TabIndex = 12
        Me.txtName.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 23)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 23)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "代码"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAdd
        '
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(168, 72)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(40, 24)
        Me.btnAdd.TabIndex = 14
        Me.btnAdd.Text = "添加"
        '
        'btnCancel
        '
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(216, 72)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(40, 24)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "关闭"
        '
        'txtCount
        '
        Me.txtCount.AllowNull = True
        Me.txtCount.AutoSize = True
        Me.txtCount.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.txtCount.BorderStyle = Compona.Windows.Forms.BorderStyle.Etched
        Me.txtCount.ButtonColor = System.Drawing.SystemColors.Control
        Me.txtCount.CustomBorder = False
        Me.txtCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCount.FormatMode = Compona.Windows.Forms.FormatMode.UserCulture
        Me.txtCount.GroupSize = 3
        Me.txtCount.GroupSymbol = Global.Microsoft.VisualBasic.ChrW(160)
        Me.txtCount.ImageAlign = Compona.Windows.Forms.ImageAlign.RightCenter
        Me.txtCount.Increment = 1
        Me.txtCount.Location = New System.Drawing.Point(72, 72)
        Me.txtCount.MaxValue = 1000000
        Me.txtCount.MinValue = 0
        Me.txtCount.Multiline = False
        Me.txtCount.Name = "txtCount"
        Me.txtCount.NegativeForeColor = System.Drawing.Color.Red
        Me.txtCount.NegativeMode = Compona.NegativeMode.Prefix
        Me.txtCount.NullString = "{null}"
        Me.txtCount.ReadOnly = False
        Me.txtCount.ShowSpinButton = False
        Me.txtCount.Size = New System.Drawing.Size(80, 21)
        Me.txtCount.Style = Compona.Drawing.ControlPaint.ControlStyle.Normal
        Me.txtCount.TabIndex = 19
        Me.txtCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCount.TextAreaEnabled = True
        Me.txtCount.Value = CType(0, Long)
        Me.txtCount.ValuePostfix = ""
        Me.txtCount.ValuePrefix = ""
        '
        'txtCostPrice
        '
        Me.txtCostPrice.AllowNull = True
        Me.txtCostPrice.AutoSize = True
        Me.txtCostPrice.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.txtCostPrice.BorderStyle = Compona.Windows.Forms.BorderStyle.Etched
        Me.txtCostPrice.ButtonColor = System.Drawing.SystemColors.Control
        Me.txtCostPrice.CustomBorder = False
        Me.txtCostPrice.DecimalSymbol = "."c
        Me.txtCostPrice.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCostPrice.FormatDecimals = True
        Me.txtCostPrice.FormatMode = Compona.Windows.Forms.FormatMode.UserCulture
        Me.txtCostPrice.GroupSize = 3
        Me.txtCostPrice.GroupSymbol = Global.Microsoft.VisualBasic.ChrW(160)
        Me.txtCostPrice.ImageAlign = Compona.Windows.Forms.ImageAlign.RightCenter
        Me.txtCostPrice.Increment = 1
        Me.txtCostPrice.Location = New System.Drawing.Point(72, 40)
        Me.txtCostPrice.MaxValue = 10000
        Me.txtCostPrice.MinValue = -10000
        Me.txtCostPrice.Multiline = False
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.NegativeForeColor = System.Drawing.Color.Red
        Me.txtCostPrice.NegativeMode = Compona.NegativeMode.Prefix
        Me.txtCostPrice.NullString = "{null}"
        Me.txtCostPrice.ReadOnly = False
        Me.txtCostPrice.ShowSpinButton = False
        Me.txtCostPrice.Size = New System.Drawing.Size(80, 21)
        Me.txtCostPrice.Style = Compona.Drawing.ControlPaint.ControlStyle.Normal
        Me.txtCostPrice.TabIndex = 18
        Me.txtCostPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCostPrice.TextAreaEnabled = True
        Me.txtCostPrice.Value = 0
        Me.txtCostPrice.ValuePostfix = " USD"
        Me.txtCostPrice.ValuePrefix = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(176, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "未购买可留空"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "购入股数"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "成本价格"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAdd
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(274, 104)
        Me.Controls.Add(Me.txtCount)
        Me.Controls.Add(Me.txtCostPrice)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.tcbCode)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "添加关注股票"
        Me.ResumeLayout(False)

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAlert
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents lvAlert As System.Windows.Forms.ListView
    Friend WithEvents cmbStock As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItem As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCondition As System.Windows.Forms.ComboBox
    Friend WithEvents nudNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lvAlert = New System.Windows.Forms.ListView
        Me.cmbStock = New System.Windows.Forms.ComboBox
        Me.cmbItem = New System.Windows.Forms.ComboBox
        Me.cmbCondition = New System.Windows.Forms.ComboBox
        Me.nudNumber = New System.Windows.Forms.NumericUpDown
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.nudNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lvAlert.Columns.Add("股票", 80)
        Me.lvAlert.Columns.Add("代码", 70)
        Me.lvAlert.Columns.Add("项目", 60)
        Me.lvAlert.Columns.Add("条件", 50)
        Me.lvAlert.Columns.Add("数值", 80)
        Me.lvAlert.FullRowSelect = True
        Me.lvAlert.GridLines = True
        Me.lvAlert.HideSelection = False
        Me.lvAlert.Location = New System.Drawing.Point(8, 8)
        Me.lvAlert.MultiSelect = False
        Me.lvAlert.Size = New System.Drawing.Size(344, 160)
        Me.lvAlert.View = System.Windows.Forms.View.Details
        Me.cmbStock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStock.Location = New System.Drawing.Point(8, 176)
        Me.cmbStock.Size = New System.Drawing.Size(120, 20)
        Me.cmbItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbItem.Items.AddRange(New Object() {"成交量", "成交额", "价格"})
        Me.cmbItem.Location = New System.Drawing.Point(136, 176)
        Me.cmbItem.Size = New System.Drawing.Size(64, 20)
        Me.cmbCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCondition.Items.AddRange(New Object() {"大于", "小于", "等于"})
        Me.cmbCondition.Location = New System.Drawing.Point(208, 176)
        Me.cmbCondition.Size = New System.Drawing.Size(56, 20)
        Me.nudNumber.DecimalPlaces = 2
        Me.nudNumber.Location = New System.Drawing.Point(272, 176)
        Me.nudNumber.Maximum = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.nudNumber.Size = New System.Drawing.Size(80, 21)
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(136, 208)
        Me.btnAdd.Size = New System.Drawing.Size(48, 24)
        Me.btnAdd.Text = "添加"
        Me.btnDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDel.Location = New System.Drawing.Point(192, 208)
        Me.btnDel.Size = New System.Drawing.Size(48, 24)
        Me.btnDel.Text = "删除"
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(248, 208)
        Me.btnSave.Size = New System.Drawing.Size(48, 24)
        Me.btnSave.Text = "保存"
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(304, 208)
        Me.btnCancel.Size = New System.Drawing.Size(48, 24)
        Me.btnCancel.Text = "关闭"
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(360, 240)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvAlert, Me.cmbStock, Me.cmbItem, Me.cmbCondition, Me.nudNumber, Me.btnAdd, Me.btnDel, Me.btnSave, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAlert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "预警设置"
        CType(Me.nudNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class

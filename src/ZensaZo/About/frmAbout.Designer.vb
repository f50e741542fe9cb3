Namespace ZensaZo.About

Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProductLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents AlarmLabel As System.Windows.Forms.Label
    Friend WithEvents ImagePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AssemblyListView As System.Windows.Forms.ListView
    Friend WithEvents ICOPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblUrl As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lblOtherInfo As System.Windows.Forms.Label
    Friend WithEvents btnHarry As System.Windows.Forms.Button
    Friend WithEvents SkinCollectionItem1 As Sunisoft.IrisSkin.SkinCollectionItem

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '''	<summary>
    '''	设计器支持所需的方法 - 不要使用代码编辑器修改
    '''	此方法的内容。
    '''	</summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.ImagePictureBox = New System.Windows.Forms.PictureBox
        Me.ProductLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.UserTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.AssemblyListView = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Label3 = New System.Windows.Forms.Label
        Me.ICOPictureBox = New System.Windows.Forms.PictureBox
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.btnHarry = New System.Windows.Forms.Button
        Me.AlarmLabel = New System.Windows.Forms.Label
        Me.lblOtherInfo = New System.Windows.Forms.Label
        Me.lblUrl = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.LinkLabel
        Me.SkinCollectionItem1 = New Sunisoft.IrisSkin.SkinCollectionItem
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICOPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImagePictureBox
        '
        Me.ImagePictureBox.Image = CType(resources.GetObject("ImagePictureBox.Image"), System.Drawing.Image)
        Me.ImagePictureBox.Location = New System.Drawing.Point(8, 8)
        Me.ImagePictureBox.Name = "ImagePictureBox"
        Me.ImagePictureBox.Size = New System.Drawing.Size(88, 272)
        Me.ImagePictureBox.TabIndex = 0
        Me.ImagePictureBox.TabStop = False
        '
        'ProductLabel
        '
        Me.ProductLabel.Location = New System.Drawing.Point(104, 16)
        Me.ProductLabel.Name = "ProductLabel"
        Me.ProductLabel.Size = New System.Drawing.Size(400, 40)
        Me.ProductLabel.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(104, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "本产品使用权属于:"
        '
        'UserTextBox
        '
        Me.UserTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.UserTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserTextBox.Enabled = False
        Me.UserTextBox.Location = New System.Drawing.Point(104, 71)
        Me.UserTextBox.Multiline = True
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.ReadOnly = True
        Me.UserTextBox.Size = New System.Drawing.Size(400, 32)
        Me.UserTextBox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(104, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "引用程序集:"
        '
        'AssemblyListView
        '
        Me.AssemblyListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.AssemblyListView.Location = New System.Drawing.Point(104, 128)
        Me.AssemblyListView.Name = "AssemblyListView"
        Me.AssemblyListView.Size = New System.Drawing.Size(400, 80)
        Me.AssemblyListView.TabIndex = 6
        Me.AssemblyListView.UseCompatibleStateImageBehavior = False
        Me.AssemblyListView.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "项目"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "版本"
        Me.ColumnHeader2.Width = 184
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(104, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "详细信息:"
        '
        'ICOPictureBox
        '
        Me.ICOPictureBox.Location = New System.Drawing.Point(112, 232)
        Me.ICOPictureBox.Name = "ICOPictureBox"
        Me.ICOPictureBox.Size = New System.Drawing.Size(40, 32)
        Me.ICOPictureBox.TabIndex = 8
        Me.ICOPictureBox.TabStop = False
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.Location = New System.Drawing.Point(160, 216)
        Me.DescriptionTextBox.Multiline = True
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ReadOnly = True
        Me.DescriptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DescriptionTextBox.Size = New System.Drawing.Size(352, 64)
        Me.DescriptionTextBox.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(504, 8)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(408, 296)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(104, 24)
        Me.OKButton.TabIndex = 12
        Me.OKButton.Text = "确定"
        '
        'btnHarry
        '
        Me.btnHarry.Location = New System.Drawing.Point(408, 328)
        Me.btnHarry.Name = "btnHarry"
        Me.btnHarry.Size = New System.Drawing.Size(104, 24)
        Me.btnHarry.TabIndex = 13
        Me.btnHarry.Text = "永远的哈利"
        '
        'AlarmLabel
        '
        Me.AlarmLabel.Location = New System.Drawing.Point(16, 296)
        Me.AlarmLabel.Name = "AlarmLabel"
        Me.AlarmLabel.Size = New System.Drawing.Size(368, 16)
        Me.AlarmLabel.TabIndex = 14
        '
        'lblOtherInfo
        '
        Me.lblOtherInfo.Location = New System.Drawing.Point(16, 344)
        Me.lblOtherInfo.Name = "lblOtherInfo"
        Me.lblOtherInfo.Size = New System.Drawing.Size(368, 16)
        Me.lblOtherInfo.TabIndex = 14
        '
        'lblUrl
        '
        Me.lblUrl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblUrl.Location = New System.Drawing.Point(56, 320)
        Me.lblUrl.Name = "lblUrl"
        Me.lblUrl.Size = New System.Drawing.Size(144, 16)
        Me.lblUrl.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "主页"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(200, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "支持"
        '
        'lblEmail
        '
        Me.lblEmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmail.Location = New System.Drawing.Point(240, 320)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(136, 16)
        Me.lblEmail.TabIndex = 17
        '
        'SkinCollectionItem1
        '
        Me.SkinCollectionItem1.SkinPassword = Nothing
        Me.SkinCollectionItem1.SkinSteam = CType(resources.GetObject("SkinCollectionItem1.SkinSteam"), System.IO.MemoryStream)
        '
        'frmAbout
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(522, 370)
        Me.Controls.Add(Me.lblUrl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.AlarmLabel)
        Me.Controls.Add(Me.btnHarry)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DescriptionTextBox)
        Me.Controls.Add(Me.UserTextBox)
        Me.Controls.Add(Me.ICOPictureBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AssemblyListView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProductLabel)
        Me.Controls.Add(Me.ImagePictureBox)
        Me.Controls.Add(Me.lblOtherInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "关于"
        CType(Me.ImagePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICOPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace

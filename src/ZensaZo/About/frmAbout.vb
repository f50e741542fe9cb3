' Fills an About dialog from an AboutInfo built off the main form, and handles its links, column
' sorting and one extra dialog. The constructor must call InitializeComponent before
' InitAboutInfo, because that method writes into the controls. It also copies the main form's icon
' onto the AboutInfo before the fill. Link clicks go through OpenUrl, and column clicks sort the
' assembly list, flipping direction when the same column is clicked again.
Imports System.Resources
Imports System.Reflection

Namespace ZensaZo.About

'''	<summary>
'''	frmAbout 的摘要说明。
'''	</summary>
Public Class frmAbout

    Private m_AboutInfo As AboutInfo
    ''' <summary>
    ''' Index of the last sorted column; -1 means none yet, so the first click on any column counts
    ''' as a new column.
    ''' </summary>
    Public sortColumn As Integer

    Public Sub New(ByVal MainForm As System.Windows.Forms.Form)
        sortColumn = -1
        InitializeComponent()
        m_AboutInfo = New AboutInfo(MainForm)
        ' Must be set before InitAboutInfo, which draws this icon into the picture box.
        m_AboutInfo.Icon = MainForm.Icon
        InitAboutInfo()
    End Sub

    Public ReadOnly Property AboutInfo() As AboutInfo
        Get
            Return m_AboutInfo
        End Get
    End Property


    Public Sub InitAboutInfo()

        With m_AboutInfo
            'Product
            ProductLabel.Text = .Product

            'Authorization
            UserTextBox.Text = .Authorization

            'Assembly
            DescriptionTextBox.Text = .Description

            ' Rows are added only when the list is empty, so calling InitAboutInfo again does not
            ' duplicate them.
            If AssemblyListView.Items.Count = 0 Then
                For Each item As String() In .AssemblyItems
                    AssemblyListView.Items.Add(New ListViewItem(item))
                Next
            End If

            'ICO
            ICOPictureBox.Image = .Icon.ToBitmap

            'Alarm
            AlarmLabel.Text = .Alarm

            'Text
            Me.Text = .Text

            lblUrl.Text = strUrl
            lblEmail.Text = strEmail
            lblOtherInfo.Text = "QQ:" & strQQ

            ' This replaces the title set from .Text just above. The licensed wording with the
            ' user name is used only when boolReg is true and strUserName is neither Nothing nor
            ' empty; otherwise the shared-version wording is shown.
            If boolReg AndAlso Not strUserName Is Nothing AndAlso Not strUserName.Equals("") Then
                Me.Text = "关于" & " " & "  阿房迷你股票机（已授权给" & strUserName & "）"
            Else
                Me.Text = "关于" & " " & "  阿房迷你股票机（共享版）"
            End If

        End With

    End Sub


    Private Sub lblUrl_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblUrl.LinkClicked
        lblUrl.Links(lblUrl.Links.IndexOf(e.Link)).Visited = True
        OpenUrl(strUrl)

    End Sub

    Private Sub lblEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblEmail.LinkClicked
        lblEmail.Links(lblEmail.Links.IndexOf(e.Link)).Visited = True
        OpenUrl("mailto:" & strEmail)
    End Sub

    Private Sub AssemblyListView_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles AssemblyListView.ColumnClick

        ' For example, a first click on column 2 sorts ascending, a second click on column 2 sorts
        ' descending, and a click on column 0 starts again at ascending.
        If (e.Column <> sortColumn) Then
            ' Set the sort column to the new column.
            sortColumn = e.Column
            ' Set the sort order to ascending by default.
            AssemblyListView.Sorting = SortOrder.Ascending
        Else
            ' Determine what the last sort order was and change it.
            If (AssemblyListView.Sorting = SortOrder.Ascending) Then
                AssemblyListView.Sorting = SortOrder.Descending
            Else
                AssemblyListView.Sorting = SortOrder.Ascending
            End If
        End If

        ' Call the sort method to manually sort.
        AssemblyListView.Sort()
        ' Set the ListViewItemSorter property to a new ListViewItemComparer
        ' object.

        AssemblyListView.ListViewItemSorter = New ListViewItemComparer(e.Column, _
           AssemblyListView.Sorting)


    End Sub


    Private Sub btnHarry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHarry.Click

        Dim frmHarry As New frmHarry
        frmHarry.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmHarry.Dispose()

    End Sub
End Class
End Namespace

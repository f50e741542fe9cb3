''' <summary>
''' Dialog owned by frmSetup or frmStockSetup. It edits the cost price and count of the owner's
''' selected row ("code|cost|count" in lbStockTmp), and in frmStockSetup of its tmpStock entry.
''' </summary>
Public Class frmEdit

    Private Function OwnerList(ByVal name As String) As ListBox
        Return Me.Owner.Controls.Find(name, True)(0)
    End Function

    Private Sub frmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fields() As String = OwnerList("lbStockTmp").SelectedItem.Split("|")
        txtCostPrice.Text = fields(1)
        txtCount.Text = fields(2)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim lbStock As ListBox = OwnerList("lbStock")
        Dim lbStockTmp As ListBox = OwnerList("lbStockTmp")
        Dim index As Integer = lbStock.SelectedIndex
        lbStockTmp.Items(index) = lbStockTmp.SelectedItem.Split("|")(0) & "|" & txtCostPrice.Text & "|" & txtCount.Text
        If TypeOf Me.Owner Is frmStockSetup Then
            CType(Me.Owner, frmStockSetup).tmpStock(index).SetCostPrice(txtCostPrice.Text)
            CType(Me.Owner, frmStockSetup).tmpStock(index).SetCount(txtCount.Text)
        End If
        ' Selecting the row again makes the owner show the new values.
        lbStock.SelectedIndex = -1
        lbStock.SelectedIndex = index
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

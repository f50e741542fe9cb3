''' <summary>
''' The price alerts of StockAlert.xml, one row per alert: (0) stock name, (1) code as
''' Stock.GetCode gives it, (2) item, (3) condition, (4) number, as ReadAlert and cCalvaZa.Alert
''' read them.
''' </summary>
Public Class frmAlert

    ''' <summary>
    ''' The alert file sits next to the executable. Only btnSave writes it; Cancel or closing the
    ''' window leaves it unchanged.
    ''' </summary>
    Private ReadOnly path As String = Application.StartupPath + "\StockAlert.xml"

    Private Sub frmAlert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If aStock IsNot Nothing Then
            For Each stock As StockInfoHelper.Stock In aStock
                ' IndexOf matches substrings, so a code found anywhere in strSZS is not offered,
                ' even as part of a longer entry.
                If strSZS.IndexOf(stock.GetCode) = -1 Then cmbStock.Items.Add(stock.GetName & "(" & stock.GetCode & ")")
            Next
        End If
        If cmbStock.Items.Count > 0 Then cmbStock.SelectedIndex = 0
        cmbItem.SelectedIndex = 2
        cmbCondition.SelectedIndex = 0
        If IO.File.Exists(path) Then
            Dim ds As New DataSet
            ds.ReadXml(path)
            If ds.Tables.Count > 0 Then
                For Each row As DataRow In ds.Tables(0).Rows
                    ' Each saved row's values become the row's texts in column order. The XML
                    ' columns must therefore stay in btnSave's order: Name, Code, Item, Condition,
                    ' Number.
                    lvAlert.Items.Add(New ListViewItem(Array.ConvertAll(row.ItemArray, Function(value) CStr(value))))
                Next
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If cmbStock.SelectedIndex = -1 Then
            MsgBox("请先添加关注股票")
            Exit Sub
        End If
        ' "name(code)" as frmRSS lists the stocks.
        Dim stock() As String = cmbStock.Text.TrimEnd(")").Split("(")
        ' Example: "abc(sh1)" becomes "abc(sh1" after TrimEnd and {"abc","sh1"} after Split. The
        ' five texts follow the saved column order.
        lvAlert.Items.Add(New ListViewItem(New String() {stock(0), stock(1), cmbItem.Text, cmbCondition.Text, nudNumber.Value.ToString()}))
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If lvAlert.SelectedItems.Count = 0 Then
            MsgBox("请选择需要删除的预警")
            Exit Sub
        End If
        ' Only the first selected row is removed.
        lvAlert.Items.Remove(lvAlert.SelectedItems(0))
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The DataSet and table names become the XML root and row element names. The whole file is
        ' rewritten from the list.
        Dim ds As New DataSet("StockAlert")
        Dim table As DataTable = ds.Tables.Add("Alert")
        For Each column As String In New String() {"Name", "Code", "Item", "Condition", "Number"}
            table.Columns.Add(column)
        Next
        For Each item As ListViewItem In lvAlert.Items
            table.Rows.Add(item.Text, item.SubItems(1).Text, item.SubItems(2).Text, item.SubItems(3).Text, item.SubItems(4).Text)
        Next
        ds.WriteXml(path)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

Imports StockInfoHelper
Imports System.Windows.Forms

''' <summary>
''' Dialog owned by frmStockSetup or frmSetup. It appends a stock checked online to the owner's lists.
''' </summary>
Public Class frmAdd

    Private Sub frmAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init()
    End Sub

    Private Sub init()
        Dim lsv As New ListView
        Call readFile(lsv)
        ' lsv 转成了DataTable，将下拉菜单的数据源设置成lsv
        Call LoadComboBox_DataTable(lsv)
    End Sub

    Private Sub LoadComboBox_DataTable(ByRef lsvData As ListView)
        'Create datatable
        Dim StocksDataTable As DataTable = New DataTable("Stocks")
        'Add column of type string
        StocksDataTable.Columns.Add("CODE", Type.GetType("System.String"))
        'Add column of type string
        StocksDataTable.Columns.Add("NAME", Type.GetType("System.String"))

        Dim row As DataRow
        ' Every item needs a second sub-item for the name, or SubItems(1) throws.
        For Each lstvitem As ListViewItem In lsvData.Items
            'Add empty record in table
            row = StocksDataTable.NewRow
            'Assign the value through Column name
            row("CODE") = lstvitem.Text
            'Assign the value through Column name
            row("NAME") = lstvitem.SubItems(1).Text
            'Add row in datatable
            StocksDataTable.Rows.Add(row)
        Next
        'Clear combobox
        tcbCode.SelectedIndex = -1
        tcbCode.Items.Clear()
        'You must change LoadingType to UseSourceData
        tcbCode.LoadingType = MTGCComboBox.CaricamentoCombo.UseSourceData
        'Assign columns value that you want to display in combobox
        tcbCode.SourceDataString = New String() {"CODE", "NAME"}
        'Assign datasource
        tcbCode.SourceDataTable = StocksDataTable
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' An empty code does nothing and shows no message.
        If Len(tcbCode.Text) <> 0 Then
            Dim theCode As String
            theCode = tcbCode.Text
            Dim longCode As String
            Dim costPrice As String
            costPrice = txtCostPrice.Value
            Dim count As String
            count = txtCount.Value
            longCode = CalvaZa.LongCode(theCode)
            Try
                ' Any exception in this block is logged and reported as a network failure.
                Dim itemStock As New StockInfoHelper.Stock(longCode)
                If Not itemStock Is Nothing And itemStock.GetName.Length > 0 Then
                    Dim name As String
                    name = itemStock.GetName
                    Dim i As Integer
                    ' The owner is a frmStockSetup or a frmSetup: both hold lbStock and lbStockTmp.
                    Dim lbStock As ListBox = Me.Owner.Controls.Find("lbStock", True)(0)
                    Dim lbStockTmp As ListBox = Me.Owner.Controls.Find("lbStockTmp", True)(0)
                    For i = 0 To lbStock.Items.Count - 1
                        ' Duplicates are found by exact display text "name(longCode)", so the
                        ' same code under a different name is not caught.
                        If lbStock.Items(i).Equals(name & "(" & longCode & ")") Then
                            lbStock.SelectedIndex = i
                            MsgBox("该股票已经存在！")
                            Exit Sub
                        End If
                    Next i
                    ' lbStock, lbStockTmp and frmStockSetup's tmpStock stay index-aligned. j is the
                    ' new item's position in all three.
                    lbStock.Items.Add(name & "(" & longCode & ")")
                    ' Record format is code|cost|count. A cost of 12.5 and a count of 100 give
                    ' "code|12.5|100".
                    lbStockTmp.Items.Add(longCode & "|" & costPrice & "|" & count)
                    itemStock.SetCostPrice(costPrice)
                    itemStock.SetCount(count)
                    Dim j As Integer
                    j = lbStock.Items.Count - 1
                    If TypeOf Me.Owner Is frmStockSetup Then CType(Me.Owner, frmStockSetup).tmpStock(j) = itemStock
                    txtName.Text = name


                Else
                    MsgBox("无此股票，请确认代码！")
                End If
            Catch ex As Exception
                SaveLog(ex)
                MsgBox("读取股票信息失败，请检查网络！")
            End Try

        End If
    End Sub

    Private Sub tcbCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcbCode.SelectedIndexChanged
        ' col2 holds the NAME column, since SourceDataString lists CODE then NAME.
        txtName.Text = tcbCode.SelectedItem.col2
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class

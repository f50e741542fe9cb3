' Lets a user pick or type a stock code and shows that stock's quote. On load, readFile fills a
' ListView that is never displayed, and its code and name columns are copied into a DataTable that
' feeds the tcbCode combo. The search button passes the typed code through LongCode to a
' StockInfoHelper.Stock, copies its values into the labels, and then calls setColor. setColor
' colours each price against the previous close. Option Strict Off permits the late-bound col2
' read in the selection handler.
Option Strict Off
Option Explicit On 
Partial Public Class frmSearch
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'Windows 窗体设计器要求的调用
        InitializeComponent()
    End Sub

    Private Sub frmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This ListView exists only as a container for readFile's output and is never added to the
        ' form.
        Dim lsvStockCode As New ListView

        Call readFile(lsvStockCode)

        ' The ListView must already be filled here, because the combo is built from its items in
        ' one pass.
        Call LoadComboBox_DataTable(lsvStockCode)

    End Sub

    ''' <summary>
    ''' Copies each ListView row into a two-column table, with Text as CODE and the first subitem as
    ''' NAME. Every item must carry at least one subitem, or SubItems(1) throws. An empty ListView
    ''' yields an empty table and an empty combo.
    ''' </summary>
    Private Sub LoadComboBox_DataTable(ByRef lsvData As System.Windows.Forms.ListView)

        Dim dtComboFiller As New DataTable("Stocks")

        dtComboFiller.Columns.Add("CODE", Type.GetType("System.String"))
        dtComboFiller.Columns.Add("NAME", Type.GetType("System.String"))

        For Each lsvItem As ListViewItem In lsvData.Items
            Dim rwNewRow As DataRow
            rwNewRow = dtComboFiller.NewRow()
            rwNewRow("CODE") = lsvItem.Text
            rwNewRow("NAME") = lsvItem.SubItems(1).Text
            dtComboFiller.Rows.Add(rwNewRow)
        Next
        ' Clears the current selection and any items added directly before the combo is bound to
        ' the table.
        tcbCode.SelectedIndex = -1
        tcbCode.Items.Clear()
        tcbCode.LoadingType = MTGCComboBox.CaricamentoCombo.DataTable

        ' New String(1) has an upper bound of 1, so it holds two elements that name the CODE and
        ' NAME columns of dtComboFiller.
        tcbCode.SourceDataString = New String(1) {"CODE", "NAME"}
        tcbCode.SourceDataTable = dtComboFiller
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' An empty entry stops here, before the status window is opened.
        If tcbCode.Text = "" Then
            MsgBox("请输入股票代码！")
            Exit Sub
        End If

        ' The status window stays up for the whole lookup and is closed at the end of the handler.
        Dim frm As New frmStatus
        frm.Show("查询中……")

        If Len(tcbCode.Text) <> 0 Then

            Dim strCode As String = tcbCode.Text
            ' Stock is built from the code that LongCode returns, not from the raw text the user
            ' typed.
            Dim strLongCode As String = LongCode(strCode)
            '实例化对象
            Dim stock As StockInfoHelper.Stock

            Try
                stock = New StockInfoHelper.Stock(strLongCode)
                ' An empty name is treated as an unknown code, so the labels keep their previous
                ' values and only a message is shown.
                If (stock IsNot Nothing) And stock.GetName.Length > 0 Then
                    lblName.Text = stock.GetName
                    lblPrice.Text = stock.GetPrice
                    lblToday.Text = stock.GetToday
                    lblYestoday.Text = stock.GetYestoday
                    lblBuy.Text = stock.GetBuy
                    lblSell.Text = stock.GetSell
                    lblLow.Text = stock.GetLow
                    lblhigh.Text = stock.GetHigh
                    lblCjl.Text = stock.GetCjl
                    lblCje.Text = stock.GetCje
                    lblBuyPrice1.Text = stock.GetBuyPrice1
                    lblBuyPrice2.Text = stock.GetBuyPrice2
                    lblBuyPrice3.Text = stock.GetBuyPrice3
                    lblBuyPrice4.Text = stock.GetBuyPrice4
                    lblBuyPrice5.Text = stock.GetBuyPrice5
                    lblBuyHand1.Text = stock.GetBuyHand1
                    lblBuyHand2.Text = stock.GetBuyHand2
                    lblBuyHand3.Text = stock.GetBuyHand3
                    lblBuyHand4.Text = stock.GetBuyHand4
                    lblBuyHand5.Text = stock.GetBuyHand5
                    lblSellPrice1.Text = stock.GetSellPrice1
                    lblSellPrice2.Text = stock.GetSellPrice2
                    lblSellPrice3.Text = stock.GetSellPrice3
                    lblSellPrice4.Text = stock.GetSellPrice4
                    lblSellPrice5.Text = stock.GetSellPrice5
                    lblSellHand1.Text = stock.GetSellHand1
                    lblSellHand2.Text = stock.GetSellHand2
                    lblSellHand3.Text = stock.GetSellHand3
                    lblSellHand4.Text = stock.GetSellHand4
                    lblSellHand5.Text = stock.GetSellHand5
                    ' Joins the status and scale into one label, separated by a single space.
                    lblStatus.Text = stock.GetStatus + " " + stock.GetScale
                    ' Colours are applied only after every label has been filled, using the same
                    ' stock object.
                    Call setColor(stock)
                Else
                    MsgBox("无此股票，请确认代码！")
                End If
            Catch ex As Exception
                MsgBox("获取股票信息失败！")
            End Try

        End If
        frm.Close()

    End Sub

    Private Sub tcbCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcbCode.SelectedIndexChanged
        ' Under Option Strict Off, col2 is resolved at run time on the selected item. The name
        ' shown comes from whatever that property holds for the chosen row.
        txtName.Text = tcbCode.SelectedItem.col2
    End Sub

    ''' <summary>
    ''' Compares each displayed price with GetYestoday: red when above, black when equal, lime green
    ''' when below. For example, with yesterday at 10.00, a price of 10.50 turns red, 10.00 turns
    ''' black and 9.80 turns lime green.
    ''' </summary>
    Private Sub setColor(ByVal stock As StockInfoHelper.Stock)
        ' lblStatus follows the current price's colour, so the status text and the price always
        ' match.
        If stock.GetPrice > stock.GetYestoday Then
            lblPrice.ForeColor = Color.Red
            lblStatus.ForeColor = Color.Red
        ElseIf stock.GetPrice = stock.GetYestoday Then
            lblPrice.ForeColor = Color.Black
            lblStatus.ForeColor = Color.Black
        Else
            lblPrice.ForeColor = Color.LimeGreen
            lblStatus.ForeColor = Color.LimeGreen
        End If

        If stock.GetToday > stock.GetYestoday Then
            lblToday.ForeColor = Color.Red
        ElseIf stock.GetToday = stock.GetYestoday Then
            lblToday.ForeColor = Color.Black
        Else
            lblToday.ForeColor = Color.LimeGreen
        End If

        If stock.GetBuy > stock.GetYestoday Then
            lblBuy.ForeColor = Color.Red
        ElseIf stock.GetBuy = stock.GetYestoday Then
            lblBuy.ForeColor = Color.Black
        Else
            lblBuy.ForeColor = Color.LimeGreen
        End If

        If stock.GetSell > stock.GetYestoday Then
            lblSell.ForeColor = Color.Red
        ElseIf stock.GetSell = stock.GetYestoday Then
            lblSell.ForeColor = Color.Black
        Else
            lblSell.ForeColor = Color.LimeGreen
        End If

        If stock.GetHigh > stock.GetYestoday Then
            lblhigh.ForeColor = Color.Red
        ElseIf stock.GetHigh = stock.GetYestoday Then
            lblhigh.ForeColor = Color.Black
        Else
            lblhigh.ForeColor = Color.LimeGreen
        End If

        If stock.GetLow > stock.GetYestoday Then
            lblLow.ForeColor = Color.Red
        ElseIf stock.GetLow = stock.GetYestoday Then
            lblLow.ForeColor = Color.Black
        Else
            lblLow.ForeColor = Color.LimeGreen
        End If

        ' The five buy levels and the five sell levels below use the same three-way comparison,
        ' each against yesterday's value only, never against each other.
        If stock.GetBuyPrice1 > stock.GetYestoday Then
            lblBuyPrice1.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice1 = stock.GetYestoday Then
            lblBuyPrice1.ForeColor = Color.Black
        Else
            lblBuyPrice1.ForeColor = Color.LimeGreen
        End If

        If stock.GetBuyPrice2 > stock.GetYestoday Then
            lblBuyPrice2.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice2 = stock.GetYestoday Then
            lblBuyPrice2.ForeColor = Color.Black
        Else
            lblBuyPrice2.ForeColor = Color.LimeGreen
        End If

        If stock.GetBuyPrice3 > stock.GetYestoday Then
            lblBuyPrice3.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice3 = stock.GetYestoday Then
            lblBuyPrice3.ForeColor = Color.Black
        Else
            lblBuyPrice3.ForeColor = Color.LimeGreen
        End If

        If stock.GetBuyPrice4 > stock.GetYestoday Then
            lblBuyPrice4.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice4 = stock.GetYestoday Then
            lblBuyPrice4.ForeColor = Color.Black
        Else
            lblBuyPrice4.ForeColor = Color.LimeGreen
        End If

        If stock.GetBuyPrice5 > stock.GetYestoday Then
            lblBuyPrice5.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice5 = stock.GetYestoday Then
            lblBuyPrice5.ForeColor = Color.Black
        Else
            lblBuyPrice5.ForeColor = Color.LimeGreen
        End If

        If stock.GetSellPrice1 > stock.GetYestoday Then
            lblSellPrice1.ForeColor = Color.Red
        ElseIf stock.GetSellPrice1 = stock.GetYestoday Then
            lblSellPrice1.ForeColor = Color.Black
        Else
            lblSellPrice1.ForeColor = Color.LimeGreen
        End If

        If stock.GetSellPrice2 > stock.GetYestoday Then
            lblSellPrice2.ForeColor = Color.Red
        ElseIf stock.GetSellPrice2 = stock.GetYestoday Then
            lblSellPrice2.ForeColor = Color.Black
        Else
            lblSellPrice2.ForeColor = Color.LimeGreen
        End If

        If stock.GetSellPrice3 > stock.GetYestoday Then
            lblSellPrice3.ForeColor = Color.Red
        ElseIf stock.GetSellPrice3 = stock.GetYestoday Then
            lblSellPrice3.ForeColor = Color.Black
        Else
            lblSellPrice3.ForeColor = Color.LimeGreen
        End If

        If stock.GetSellPrice4 > stock.GetYestoday Then
            lblSellPrice4.ForeColor = Color.Red
        ElseIf stock.GetSellPrice4 = stock.GetYestoday Then
            lblSellPrice4.ForeColor = Color.Black
        Else
            lblSellPrice4.ForeColor = Color.LimeGreen
        End If

        ' This is the last level checked. Labels not listed in this method keep their existing
        ' colour.
        If stock.GetSellPrice5 > stock.GetYestoday Then
            lblSellPrice5.ForeColor = Color.Red
        ElseIf stock.GetSellPrice5 = stock.GetYestoday Then
            lblSellPrice5.ForeColor = Color.Black
        Else
            lblSellPrice5.ForeColor = Color.LimeGreen
        End If
    End Sub

End Class

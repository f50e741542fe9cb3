' Shows a list of stocks and a detail panel for whichever one is selected. On load, init fills
' lvStock from the aStock array up to a cut-off, with colored columns, and leaves the button group
' and link panel disabled. Selecting a row reads the same index from aStock, fills the quote,
' order book and gain labels, recolors them through setColor, and points webRSS at the stock. The
' buttons open outside pages for the selected code through OpenUrl, and the chart links load pages
' into webImg. Each handler catches its own exceptions and passes them to SaveLog.
Imports StockInfoHelper

Partial Public Class frmStockInfo

    Private WithEvents calvaZa As cCalvaZa

    ''' <summary>
    ''' 构造函数
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' The controls used by init and the handlers exist only after InitializeComponent runs
        ' here, and Load fires later.
        MyBase.New()

        '该调用是窗体设计器所必需的。
        InitializeComponent()
    End Sub

    Private Sub frmStockInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init()
    End Sub
    ''' <summary>
    ''' Row i of lvStock is always built from aStock(i), and lvStock_SelectedIndexChanged relies on
    ''' this because it uses the selected row's index directly as the aStock index.
    ''' </summary>
    Private Sub init()
        ' Both stay disabled until a row is selected, because the handlers inside them read
        ' lvStock.SelectedItems(0).
        grpButton.Enabled = False
        panelLink.Enabled = False
        If aStock Is Nothing = False Then
            ' The loop stops short of the array's end by one less than the number of
            ' comma-separated entries in strSZS. With 10 stocks and three entries, i runs from 0
            ' to 7, so eight rows appear and the last two stocks are left out.
            For i As Integer = 0 To aStock.Length - (Split(strSZS, ",").Length)
                lvStock.Items.Add(aStock(i).GetCode())
                ' Each SubItems.Add passes the text, a fore color, a black back color and the
                ' font. Name and yesterday's close are silver, and volume is yellow.
                lvStock.Items(i).SubItems.Add(aStock(i).GetName(), Color.Silver, Color.Black, New Font("宋体", 10))
                ' Price and the today column are each colored by getColor against yesterday's
                ' close.
                lvStock.Items(i).SubItems.Add(aStock(i).GetPrice(), getColor(aStock(i).GetPrice(), aStock(i).GetYestoday()), Color.Black, New Font("宋体", 10))
                lvStock.Items(i).SubItems.Add(aStock(i).GetToday(), getColor(aStock(i).GetToday(), aStock(i).GetYestoday()), Color.Black, New Font("宋体", 10))
                lvStock.Items(i).SubItems.Add(aStock(i).GetYestoday(), Color.Silver, Color.Black, New Font("宋体", 10))
                lvStock.Items(i).SubItems.Add(aStock(i).GetCjl(), Color.Yellow, Color.Black, New Font("宋体", 10))
                ' The scale column takes its color from price against yesterday's close, not from
                ' the scale value itself, so it always matches the price column.
                lvStock.Items(i).SubItems.Add(aStock(i).GetScale(), getColor(aStock(i).GetPrice(), aStock(i).GetYestoday()), Color.Black, New Font("宋体", 10))
                lvStock.Items(i).SubItems(0).ForeColor = Color.Silver
                ' With this left on, the ListView paints every subitem in the item's own style and
                ' ignores the per-column colors set above.
                lvStock.Items(i).UseItemStyleForSubItems = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Compares the raw text first, so equal strings return Silver without any parsing, and a price
    ''' that parses to zero is also Silver. Otherwise both values are parsed: "10.5" against "10"
    ''' gives Red. "10.00" against "10.0" is not equal as text and 10 &gt; 10 is false, so it falls
    ''' through to LimeGreen. Non-numeric text makes Double.Parse throw, and init does not catch it.
    ''' </summary>
    Friend Shared Function getColor(ByVal price As String, ByVal yestoday As String) As Color
        If price = yestoday Then
            Return Color.Silver
        ElseIf Double.Parse(price) = 0.0 Then
            Return Color.Silver
        ElseIf Double.Parse(price) > Double.Parse(yestoday) Then
            Return Color.Red
        Else
            Return Color.LimeGreen
        End If
    End Function

    ''' <summary>
    ''' Fires both when a row is selected and when the selection is cleared. With no selection,
    ''' SelectedItems is empty, intIndex stays -1 and the two panels are disabled again.
    ''' </summary>
    Private Sub lvStock_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvStock.SelectedIndexChanged
        Dim stock As Stock
        Try
            Dim intIndex As Integer = -1
            If lvStock.SelectedItems.Count > 0 Then intIndex = lvStock.SelectedItems(0).Index
            If intIndex >= 0 Then
                Me.grpButton.Enabled = True
                Me.panelLink.Enabled = True
                ' Valid only because init added row i from aStock(i). Rows in any other order
                ' would show another stock's figures.
                stock = aStock(intIndex)
                ' strStockCode is not local, so the selected code stays available after this
                ' handler returns.
                strStockCode = stock.GetCode()
                webRSS.Navigate("http://www.quotes.example/stock/stockinfo.asp?stock=" + LongStockCode(strStockCode))
                ' Clearing the chart page keeps the previous stock's chart from sitting beside the
                ' new stock's figures until a chart link is clicked.
                webImg.Navigate("about:blank")
                lblTime.Text = stock.GetDate() + "  " + stock.GetTime()
                lblPrice.Text = stock.GetPrice()
                lblToday.Text = stock.GetToday()
                lblYestoday.Text = stock.GetYestoday()
                lblBuy.Text = stock.GetBuy()
                lblSell.Text = stock.GetSell()
                lblLow.Text = stock.GetLow()
                lblhigh.Text = stock.GetHigh()
                lblCjl.Text = stock.GetCjl()
                lblCje.Text = stock.GetCje()
                lblBuyPrice1.Text = stock.GetBuyPrice1()
                lblBuyPrice2.Text = stock.GetBuyPrice2()
                lblBuyPrice3.Text = stock.GetBuyPrice3()
                lblBuyPrice4.Text = stock.GetBuyPrice4()
                lblBuyPrice5.Text = stock.GetBuyPrice5()
                lblBuyHand1.Text = stock.GetBuyHand1()
                lblBuyHand2.Text = stock.GetBuyHand2()
                lblBuyHand3.Text = stock.GetBuyHand3()
                lblBuyHand4.Text = stock.GetBuyHand4()
                lblBuyHand5.Text = stock.GetBuyHand5()
                lblSellPrice1.Text = stock.GetSellPrice1()
                lblSellPrice2.Text = stock.GetSellPrice2()
                lblSellPrice3.Text = stock.GetSellPrice3()
                lblSellPrice4.Text = stock.GetSellPrice4()
                lblSellPrice5.Text = stock.GetSellPrice5()
                lblSellHand1.Text = stock.GetSellHand1()
                lblSellHand2.Text = stock.GetSellHand2()
                lblSellHand3.Text = stock.GetSellHand3()
                lblSellHand4.Text = stock.GetSellHand4()
                lblSellHand5.Text = stock.GetSellHand5()
                Try
                    If stock.GetScale().Equals("停盘") Then
                        ' Gain is (basis − cost) × count. The basis is yesterday's close when the
                        ' scale reads 停盘 and the current price otherwise. For example, basis 12.5,
                        ' cost 10 and count 200 give 500. The Double result becomes text on
                        ' assignment.
                        lblGain.Text = (Double.Parse(stock.GetYestoday()) - Double.Parse(stock.GetCostPrice())) * Double.Parse(stock.GetCount())
                        ' The rate uses only the cost price, so the count check decides only
                        ' whether a rate is shown. The test is on the exact text "0", so a count
                        ' of "0.0" still gets a computed rate.
                        If stock.GetCount().Equals("0") Then
                            lblGainLv.Text = 0
                        Else
                            ' Rate is (basis − cost) / cost, formatted as a percentage with two
                            ' decimals. (12.5 − 10) / 10 shows as 25.00%.
                            lblGainLv.Text = ((Double.Parse(stock.GetYestoday()) - Double.Parse(stock.GetCostPrice())) / Double.Parse(stock.GetCostPrice())).ToString("0.00%")
                        End If
                    Else
                        lblGain.Text = (Double.Parse(stock.GetPrice()) - Double.Parse(stock.GetCostPrice())) * Double.Parse(stock.GetCount())
                        If stock.GetCount().Equals("0") Then
                            lblGainLv.Text = 0
                        Else
                            lblGainLv.Text = ((Double.Parse(stock.GetPrice()) - Double.Parse(stock.GetCostPrice())) / Double.Parse(stock.GetCostPrice())).ToString("0.00%")
                        End If
                    End If
                Catch ex As Exception
                    ' An empty or non-numeric cost or count leaves no gain to show.
                    lblGain.Text = "" : lblGainLv.Text = ""
                    SaveLog(ex)
                End Try
                ' Called outside the inner Try, so a parse failure in setColor skips to the outer
                ' handler and does not blank the gain labels.
                setColor(stock)
            Else
                Me.grpButton.Enabled = False
                Me.panelLink.Enabled = False
            End If
        Catch ex As Exception
            ' A price that setColor cannot parse lands here and is only logged. The labels then
            ' show the new stock in the previous stock's colors.
            SaveLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Colors the detail labels against yesterday's close: Red when above, Black when equal,
    ''' LimeGreen when below. The seven prices are parsed with Double.Parse before any color is
    ''' set, so one non-numeric price throws before any label changes. The cost price is read
    ''' with Val, so a stock without one is still colored.
    ''' </summary>
    Private Sub setColor(ByVal stock As Stock)
        Dim price As Double = Double.Parse(stock.GetPrice())
        Dim yestoday As Double = Double.Parse(stock.GetYestoday())
        Dim today As Double = Double.Parse(stock.GetToday())
        Dim buy As Double = Double.Parse(stock.GetBuy())
        Dim sell As Double = Double.Parse(stock.GetSell())
        Dim high As Double = Double.Parse(stock.GetHigh())
        Dim low As Double = Double.Parse(stock.GetLow())
        Dim costprice As Double = Val(stock.GetCostPrice())
        If price > yestoday Then
            lblPrice.ForeColor = System.Drawing.Color.Red
        ElseIf stock.GetPrice() = stock.GetYestoday() Then
            lblPrice.ForeColor = System.Drawing.Color.Black
        Else
            lblPrice.ForeColor = System.Drawing.Color.LimeGreen
        End If
        If today > yestoday Then
            lblToday.ForeColor = System.Drawing.Color.Red
        ElseIf stock.GetToday() = stock.GetYestoday() Then
            lblToday.ForeColor = System.Drawing.Color.Black
        Else
            lblToday.ForeColor = System.Drawing.Color.LimeGreen
        End If
        If buy > yestoday Then
            lblBuy.ForeColor = System.Drawing.Color.Red
        ElseIf stock.GetBuy() = stock.GetYestoday() Then
            lblBuy.ForeColor = System.Drawing.Color.Black
        Else
            lblBuy.ForeColor = System.Drawing.Color.LimeGreen
        End If
        If sell > yestoday Then
            lblSell.ForeColor = Color.Red
        ElseIf stock.GetSell() = stock.GetYestoday() Then
            lblSell.ForeColor = Color.Black
        Else
            lblSell.ForeColor = Color.LimeGreen
        End If
        If high > yestoday Then
            lblhigh.ForeColor = Color.Red
        ElseIf high = yestoday Then
            lblhigh.ForeColor = Color.Black
        Else
            lblhigh.ForeColor = Color.LimeGreen
        End If
        If low > yestoday Then
            lblLow.ForeColor = Color.Red
        ElseIf stock.GetLow = stock.GetYestoday() Then
            lblLow.ForeColor = Color.Black
        Else
            lblLow.ForeColor = Color.LimeGreen
        End If
        ' The gain labels follow the price the gain is measured from.
        Dim basis As Double = IIf(stock.GetScale().Equals("停盘"), yestoday, price)
        ' Both IIf candidates were parsed above, so evaluating both arguments cannot throw. When
        ' no cost price is present, costprice is 0 and any positive basis colors the gain labels
        ' Red.
        If basis > costprice Then
            lblGain.ForeColor = Color.Red
            lblGainLv.ForeColor = Color.Red
        ElseIf basis = costprice Then
            lblGain.ForeColor = Color.Black
            lblGainLv.ForeColor = Color.Black
        Else
            lblGain.ForeColor = Color.LimeGreen
            lblGainLv.ForeColor = Color.LimeGreen
        End If
        ' The ten order book prices go through Val, which returns 0 for empty text and stops at
        ' the first character it cannot read. An empty level therefore never throws; it is not
        ' equal to the close as text and 0 is below any positive close, so it shows LimeGreen.
        If Val(stock.GetBuyPrice1()) > yestoday Then
            lblBuyPrice1.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice1() = stock.GetYestoday() Then
            lblBuyPrice1.ForeColor = Color.Black
        Else
            lblBuyPrice1.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetBuyPrice2()) > yestoday Then
            lblBuyPrice2.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice2() = stock.GetYestoday() Then
            lblBuyPrice2.ForeColor = Color.Black
        Else
            lblBuyPrice2.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetBuyPrice3()) > yestoday Then
            lblBuyPrice3.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice3() = stock.GetYestoday() Then
            lblBuyPrice3.ForeColor = Color.Black
        Else
            lblBuyPrice3.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetBuyPrice4()) > yestoday Then
            lblBuyPrice4.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice4() = stock.GetYestoday() Then
            lblBuyPrice4.ForeColor = Color.Black
        Else
            lblBuyPrice4.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetBuyPrice5()) > yestoday Then
            lblBuyPrice5.ForeColor = Color.Red
        ElseIf stock.GetBuyPrice5() = stock.GetYestoday() Then
            lblBuyPrice5.ForeColor = Color.Black
        Else
            lblBuyPrice5.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetSellPrice1()) > yestoday Then
            lblSellPrice1.ForeColor = Color.Red
        ElseIf stock.GetSellPrice1() = stock.GetYestoday() Then
            lblSellPrice1.ForeColor = Color.Black
        Else
            lblSellPrice1.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetSellPrice2()) > yestoday Then
            lblSellPrice2.ForeColor = Color.Red
        ElseIf stock.GetSellPrice2() = stock.GetYestoday() Then
            lblSellPrice2.ForeColor = Color.Black
        Else
            lblSellPrice2.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetSellPrice3()) > yestoday Then
            lblSellPrice3.ForeColor = Color.Red
        ElseIf stock.GetSellPrice3() = stock.GetYestoday() Then
            lblSellPrice3.ForeColor = Color.Black
        Else
            lblSellPrice3.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetSellPrice4()) > yestoday Then
            lblSellPrice4.ForeColor = Color.Red
        ElseIf stock.GetSellPrice4() = stock.GetYestoday() Then
            lblSellPrice4.ForeColor = Color.Black
        Else
            lblSellPrice4.ForeColor = Color.LimeGreen
        End If
        If Val(stock.GetSellPrice5()) > yestoday Then
            lblSellPrice5.ForeColor = Color.Red
        ElseIf stock.GetSellPrice5() = stock.GetYestoday() Then
            lblSellPrice5.ForeColor = Color.Black
        Else
            lblSellPrice5.ForeColor = Color.LimeGreen
        End If
    End Sub

    Private Sub btnGSJJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGSJJ.Click
        ' Every selection-based handler indexes SelectedItems(0), which throws when nothing is
        ' selected; the catch only logs it. grpButton is disabled whenever no row is selected, so
        ' this path is normally closed.
        Try
            ' The company information, financial, shareholder, forecast and bulletin buttons all
            ' pass the list code through ShortCode before building the address.
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            ' OpenUrl opens the page in the user's default browser, outside
            ' this form.
            OpenUrl("http://money.finance.sina.com.cn/corp/go.php/vCI_CorpInfo/stockid/" + stockcode + ".phtml")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnCWZB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCWZB.Click
        Try
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            OpenUrl("http://money.finance.sina.com.cn/corp/go.php/vFD_FinancialGuideLine/stockid/" + stockcode + "/displaytype/4.phtml")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnGDJG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGDJG.Click
        Try
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            OpenUrl("http://money.finance.sina.com.cn/corp/go.php/vCI_StockHolder/stockid/" + stockcode + "/displaytype/30.phtml")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnGGQJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGGQJ.Click
        Try
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            ' Uses the same ShortCode form as the buttons above, placed inside the page name
            ' instead of a path segment.
            OpenUrl("http://finance.sina.com.cn/stock/message/sogusina/sogu" + stockcode + ".htm")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnYJYG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYJYG.Click
        Try
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            OpenUrl("http://money.finance.sina.com.cn/corp/go.php/vFD_AchievementNotice/stockid/" + stockcode + ".phtml")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnZXGG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZXGG.Click
        Try
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            OpenUrl("http://money.finance.sina.com.cn/corp/go.php/vCB_AllBulletin/stockid/" + stockcode + ".phtml")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a fixed address, so this button does not depend on which row is selected.
    ''' </summary>
    Private Sub btnLHB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLHB.Click
        Try
            OpenUrl("http://biz.finance.sina.com.cn/data_reveal/index.php")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnFXPJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFXPJ.Click
        Try
            ' This button and the next two use the code text exactly as shown in the list, without
            ' ShortCode, unlike the company-page buttons.
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            OpenUrl("http://finance.sina.com.cn/realstock/company/" + stockcode + "/zjld.shtml")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnCCFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCCFX.Click
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            OpenUrl("http://bill.finance.sina.com.cn/bill/hold_statist.php?stock_code=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnCJMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCJMX.Click
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            OpenUrl("http://bill.finance.sina.com.cn/bill/trade_item.php?stock_code=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnDDZZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDDZZ.Click
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            ' The query adds a fixed bill_size alongside the code, and nothing in this form
            ' changes it.
            OpenUrl("http://bill.finance.sina.com.cn/bill/detail.php?stock_code=" + stockcode + "&bill_size=40000")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnTopView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTopView.Click
        Try
            ' The code is shortened with ShortCode here, as it is for the forum button below.
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            OpenUrl("http://www.ministock.cn/topview.asp?code=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnGBLT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGBLT.Click
        Try
            Dim stockcode As String = ShortCode(lvStock.SelectedItems(0).Text)
            ' The shortened code is placed before a fixed suffix in the path, not passed as a
            ' query value.
            OpenUrl("http://guba.eastmoney.com/" + stockcode + ",guba.html")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    Private Sub btnZDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZDB.Click
        Try
            ' Like btnLHB, this opens a fixed page and reads nothing from the selection.
            OpenUrl("http://finance.sina.com.cn/realstock/")
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Chart links load into the webImg browser inside the form, not through OpenUrl. Each one
    ''' replaces the blank page set when the row was selected and passes the raw list code.
    ''' </summary>
    Private Sub linkFenshi_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkFenshi.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/fenshi.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Differs from linkFenshi only in the chart page requested, as do the other links below.
    ''' </summary>
    Private Sub link5K_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link5K.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/5K.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
    Private Sub link15K_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link15K.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/15K.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The chart is picked by the page name alone. The code travels unchanged in the stock query
    ''' value for every link.
    ''' </summary>
    Private Sub link30K_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles link30K.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/30K.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
    Private Sub linkDayK_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkDayK.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/dayK.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
    Private Sub linkWeekK_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkWeekK.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/weekK.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The last chart link. Like the others, it throws and only logs when nothing is selected,
    ''' though panelLink is disabled whenever no row is selected.
    ''' </summary>
    Private Sub linkMonthK_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkMonthK.LinkClicked
        Try
            Dim stockcode As String = lvStock.SelectedItems(0).Text
            webImg.Navigate("http://www.quotes.example/charts/monthK.asp?stock=" + stockcode)
        Catch ex As Exception
            SaveLog(ex)
        End Try
    End Sub
End Class

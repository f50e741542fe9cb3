Imports System.IO
Imports StockInfoHelper

''' <summary>The about box, the code pickers, the stock lookup and the settings windows.</summary>
Public Class WindowsTests

    Public Sub New()
        Harness.Start()
    End Sub

    <Fact>
    Public Sub AboutListsAssembliesAndSortsByTheClickedColumn()
        ' The About window takes a new main form as its owner; the version check only needs the
        ' product label to contain that number.
        Using about As New ZensaZo.About.frmAbout(New frmMain)
            about.Show()
            Assert.Contains("0.9.9", about.ProductLabel.Text)
            Dim list As ListView = about.AssemblyListView
            Assert.Contains(list.Items.Cast(Of ListViewItem), Function(item) item.Text = "System.Windows.Forms")
            ' OnColumnClick is protected, so it is called through reflection to raise ColumnClick
            ' the way a header click would.
            Dim click = GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim names As Func(Of String()) = Function() list.Items.Cast(Of ListViewItem).Select(Function(item) item.Text).ToArray()
            ' The first click on column 0 sorts the names ascending under the current culture, and
            ' a second click on the same column reverses the order. Each assertion compares the
            ' list against a sorted copy of itself.
            click.Invoke(list, {New ColumnClickEventArgs(0)})
            Assert.Equal(names().OrderBy(Function(n) n, StringComparer.CurrentCulture).ToArray(), names())
            click.Invoke(list, {New ColumnClickEventArgs(0)})
            Assert.Equal(names().OrderByDescending(Function(n) n, StringComparer.CurrentCulture).ToArray(), names())
            ClickLink(about.lblUrl)
            Assert.True(BrowserOpened(strUrl))
        End Using
    End Sub

    <Fact>
    Public Sub CodePickersListStockDllAndShowThePickedName()
        Using search As New frmSearch, add As New frmAdd
            search.Show()
            add.Show()
            ' Both windows use the same kind of picker, filled with one item per line of
            ' stock.dll, so item 1 is 600036 in each.
            For Each picker As MTGCComboBox In {search.tcbCode, add.tcbCode}
                Assert.Equal(File.ReadAllLines("stock.dll").Length, picker.Items.Count)
                picker.SelectedIndex = 1
                Assert.Equal("600036", picker.Text)
            Next
            ' Picking a code also fills each window's name box.
            Assert.Equal("招商银行", search.txtName.Text)
            Assert.Equal("招商银行", add.txtName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchShowsTheQuoteOrSaysWhyNot()
        Using search As New frmSearch
            search.Show()
            search.tcbCode.Text = "600000"
            search.btnSearch.PerformClick()
            Assert.Equal("浦发银行", search.lblName.Text)
            Assert.Equal("10.35", search.lblPrice.Text)
            Assert.Equal("10.30", search.lblBuyPrice5.Text)
            Assert.Equal("4500", search.lblSellHand5.Text)
            Assert.Equal(Color.Red, search.lblPrice.ForeColor)
            ' The status shows the change and then the percent, for example 0.25 ÷ (10.35 − 0.25)
            ' = 2.475%, which rounds to 2.48%. A rise is drawn in red and the fall for 000001 in
            ' lime green.
            Assert.Equal("0.25 2.48%", search.lblStatus.Text)
            search.tcbCode.Text = "000001"
            search.btnSearch.PerformClick()
            Assert.Equal("平安银行", search.lblName.Text)
            Assert.Equal(Color.LimeGreen, search.lblPrice.ForeColor)
            search.tcbCode.Text = "600999"
            ' An unknown code and an empty code each give their own message text, while the labels
            ' are not checked.
            Assert.Contains("无此股票", Answering(Sub() search.btnSearch.PerformClick()))
            search.tcbCode.Text = ""
            Assert.Contains("请输入股票代码！", Answering(Sub() search.btnSearch.PerformClick()))
        End Using
    End Sub

    ''' <summary>Loads the saved watch list and the followed indices into aStock, as the ticker does.</summary>
    Private Shared Sub LoadStocks(ByVal indices As String)
        strSZS = indices
        Dim calva As New cCalvaZa
        ' The handler is attached before GetStockInfo so that aStock is set from the event.
        ' Callers read aStock right after this returns.
        AddHandler calva.GetStockInfoComplete, Sub(stocks) aStock = stocks
        calva.GetStockInfo()
    End Sub

    <Fact>
    Public Sub StockSetupListsTheSavedStocksAddsOneWithItsCostAndCountAndSavesThem()
        ' Saved entries are code|cost|count, separated by commas.
        SetStockXML("sh000001|0|0,sz000001|11.9|100")
        LoadStocks("sh000001,")
        Using setup As New frmStockSetup, add As New frmAdd
            setup.Show()
            ' The followed index sh000001 is left out of the list, so item 0 is sz000001, and it
            ' is also dropped from what btnOK saves.
            setup.lbStock.SelectedIndex = 0
            Assert.Equal("000001", setup.lblCode.Text)
            ' It opened above its cost, but its price is below it.
            Assert.Equal(Color.LimeGreen, setup.lblGain.ForeColor)
            ' frmAdd writes into the lists of the form that owns it, so Owner must be set before
            ' the click.
            add.Owner = setup
            add.Show()
            add.tcbCode.Text = "600036"
            add.txtCostPrice.Text = "30.5"
            add.txtCount.Text = "200"
            Assert.Equal("", Answering(Sub() add.btnAdd.PerformClick()))
            ' The visible list shows name(code) with the exchange prefix, and the hidden list
            ' keeps the raw code|cost|count entry at the same index.
            Assert.Equal("招商银行(sh600036)", setup.lbStock.Items(1))
            Assert.Equal("sh600036|30.5|200", setup.lbStockTmp.Items(1))
            Assert.Equal("30.5", setup.tmpStock(1).GetCostPrice)
            setup.btnOK.PerformClick()
            Assert.Equal("sz000001|11.9|100,sh600036|30.5|200", GetStockXML())
        End Using
    End Sub

    <Fact>
    Public Sub SetupAddsAStock()
        ' No stock saved, one index followed.
        LoadStocks("sh000001,")
        Using setup As New frmSetup, add As New frmAdd
            setup.Show()
            add.Owner = setup
            add.Show()
            ' With no cost or count typed, the new entry is saved with 0|0.
            add.tcbCode.Text = "000001"
            Assert.Equal("", Answering(Sub() add.btnAdd.PerformClick()))
            Assert.Equal("平安银行(sz000001)", setup.lbStock.Items(0))
            Assert.Equal("sz000001|0|0", setup.lbStockTmp.Items(0))
        End Using
    End Sub

    <Fact>
    Public Sub SetupAndOptionOpenWithTheDefaultSettings()
        Using setup As New frmSetup, opts As New frmOption
            setup.Show()
            opts.Show()
            ' Both trackbars start at the integer value of strFresh.
            Assert.Equal(CInt(strFresh), setup.tbFresh.Value)
            Assert.Equal(CInt(strFresh), opts.tbFresh.Value)
        End Using
    End Sub

    <Fact>
    Public Sub EditChangesCostAndCountInBothOwners()
        ' The quotes are loaded straight from two codes without any cost, so every entry starts as
        ' code|0|0.
        aStock = New StockInfoHelper.CalvaZa().GetStock("sh600000,sz000001")
        Using stockSetup As New frmStockSetup, setup As New frmSetup
            For Each owner As Form In New Form() {stockSetup, setup}
                owner.Show()
                ' Both owner forms name their lists lbStock and lbStockTmp, so the controls are
                ' searched by name, including nested ones, and the loop can treat each form as a
                ' plain Form.
                Dim lists() As Control = {owner.Controls.Find("lbStock", True)(0), owner.Controls.Find("lbStockTmp", True)(0)}
                CType(lists(0), ListBox).SelectedIndex = 1
                Using edit As New frmEdit
                    edit.Owner = owner
                    edit.Show()
                    ' The edit box opens with the cost field, field 1 of the selected raw entry.
                    Assert.Equal(CType(lists(1), ListBox).Items(1).Split("|")(1), edit.txtCostPrice.Text)
                    edit.txtCostPrice.Text = "11.5"
                    edit.txtCount.Text = "300"
                    edit.btnOK.PerformClick()
                End Using
                Assert.Equal("sz000001|11.5|300", CType(lists(1), ListBox).Items(1))
            Next
            Assert.Equal("300", stockSetup.tmpStock(1).GetCount)
            ' The gain is compared to six decimal places: 90 over 300 shares is 0.30 a share above
            ' the new 11.5 cost.
            Assert.Equal(90, CDbl(stockSetup.lblGain.Text), 6)
            stockSetup.btnOK.PerformClick()
            Assert.Equal("sh600000|0|0,sz000001|11.5|300", GetStockXML())
        End Using
    End Sub

    <Fact>
    Public Sub DapanShowsTheThreeIndexCharts()
        Using dapan As New frmDapan
            dapan.Show()
            ' The charts can arrive after Show returns, so WaitFor polls until all three images
            ' are set.
            Assert.True(WaitFor(Function() dapan.picSh.Image IsNot Nothing And dapan.picSz.Image IsNot Nothing And dapan.picShSz.Image IsNot Nothing))
            ' A top-left pixel brightness above 0.9 means the combined chart has a near-white
            ' background.
            Assert.True(CType(dapan.picShSz.Image, Bitmap).GetPixel(0, 0).GetBrightness() > 0.9)
        End Using
    End Sub

    <Fact>
    Public Sub AlertsAddedInTheWindowAreCheckedAgainstTheQuotes()
        Dim calva As New cCalvaZa
        Dim said As String = Nothing
        AddHandler calva.AlertComplete, Sub(text) said = text
        ' With no alerts saved, Alert reports an empty string.
        calva.Alert()
        Assert.Equal("", said)
        aStock = New StockInfoHelper.CalvaZa().GetStock("sh600000,sz000001")
        Using alert As New frmAlert
            alert.Show()
            ' The first alert uses stock 0 (浦发银行) with the default condition 大于 and 10. The second
            ' one, 小于 for stock 1, is then selected and deleted, so only the first is saved.
            alert.nudNumber.Value = 10
            alert.btnAdd.PerformClick()
            alert.cmbStock.SelectedIndex = 1
            alert.cmbCondition.Text = "小于"
            alert.btnAdd.PerformClick()
            alert.lvAlert.Items(1).Selected = True
            alert.btnDel.PerformClick()
            alert.btnSave.PerformClick()
        End Using
        calva.Alert()
        ' At the 10.35 quote the remaining alert fires, and each message ends with vbCrLf.
        Assert.Equal("浦发银行的价格大于10" & vbCrLf, said)
        ' Flipping the saved condition to 小于 makes 10.35 fail the check, so nothing is reported.
        File.WriteAllText("StockAlert.xml", File.ReadAllText("StockAlert.xml").Replace("大于", "小于"))
        calva.Alert()
        Assert.Equal("", said)
    End Sub
End Class

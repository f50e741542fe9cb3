Imports System.IO

''' <summary>The start: frmMain as the program runs it, with a watch list of two stocks and one index.</summary>
Public Class MainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new MainTests for every test, so each test gets a fresh ticker form, and
    ''' Dispose tears it down.
    ''' </summary>
    Private main As frmMain
    ''' <summary>
    ''' This is read while the object is built, before the constructor body copies the server's
    ''' UpdateList.xml over it. Dispose can then write the program's own copy back for later tests,
    ''' such as the update check in ServiceTests.
    ''' </summary>
    Private updateList As String = File.ReadAllText("UpdateList.xml")

    Public Sub New()
        Harness.Start()
        ' The start checks for updates: this copy is up to date, so no message box opens.
        File.Copy("stubdata/UpdateList.xml", "UpdateList.xml", True)
        ' The two watch-list entries, sh600000 and sz000001, are separated by a comma. Together
        ' with the index sh000001 from the settings below, they make the three ticker entries
        ' awaited at the end of the constructor.
        SetStockXML("sh600000|10|100,sz000001|0|0")
        ' The settings include the boss key Alt-W, which BossKeyHidesAndShows presses, and the
        ' index list holding sh000001. They also set the ticker columns strCode, strName, strPrice
        ' and str_Gain, which give the entry texts checked in the first test.
        SetOptionXML("10", "30000", "1", "1", "80", "1", "0", "Alt-W", "sh000001,", "strCode,strName,strPrice,str_Gain,")
        main = New frmMain
        main.Show()
        ' Messages are pumped until all three entries are in, for up to ten seconds. If the quotes
        ' never arrive, every test fails here rather than in its own asserts.
        Assert.True(WaitFor(Function() main.entries.Count = 3))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' main2 is a second window: the list view that takes over when SettingsChangesShowAfterOK
        ' changes the display type. It is therefore disposed as well as main.
        main.main2.Dispose()
        main.Dispose()
        File.WriteAllText("UpdateList.xml", updateList)
        ' The boss key watcher lets its key go within 50 ms of the ticker closing.
        Threading.Thread.Sleep(200)
    End Sub

    <Fact>
    Public Sub TickerShowsTheStocksWithTheChosenFieldsColouredAndScrolling()
        ' The entry begins with code, name, price and gain, in the order of the chosen columns,
        ' taken from the quotes file the server answers with.
        Assert.StartsWith("600000 浦发银行 10.35 35", main.entries(0).Key)
        ' Entry colours follow the change. sh600000 is Red, while sz000001, whose list view row in
        ' SettingsChangesShowAfterOK shows -0.30, is LimeGreen.
        Assert.Equal(Color.Red, main.entries(0).Value)
        Assert.Equal("000001 平安银行 11.80 0", main.entries(1).Key)
        Assert.Equal(Color.LimeGreen, main.entries(1).Value)
        ' Opacity is a Double, so it is compared to two decimal places.
        Assert.Equal(0.8, main.Opacity, 2)
        Assert.Equal(Color.Navy, main.BackColor)
        ' offset is read once and must then grow by more than 5 while messages are pumped, which
        ' happens only if the ticker scrolls by itself.
        Dim start As Integer = main.offset
        Assert.True(WaitFor(Function() main.offset > start + 5))
    End Sub

    <Fact>
    Public Sub SettingsChangesShowAfterOK()
        ' The options dialog opens modally, so the changes are made inside Answering's callback.
        ' The loop needs groupColumn to hold only CheckBox controls, because any other control
        ' would fail the For Each cast.
        Answering(Sub() main.mnuOption.PerformClick(), Sub(form)
                                                           Dim options As frmOption = form
                                                           For Each box As CheckBox In options.groupColumn.Controls
                                                               ' Tag is an Object, so each comparison with a string
                                                               ' is late-bound. Only the boxes tagged strCode and
                                                               ' strZdf stay checked; every other column is turned
                                                               ' off.
                                                               box.Checked = box.Tag = "strCode" Or box.Tag = "strZdf"
                                                           Next
                                                           options.btnOK.PerformClick()
                                                       End Sub)
        Assert.True(WaitFor(Function() main.entries.Count = 3))
        ' With only those two columns, the entry is just the code and the percentage change, 2.48%
        ' for sh600000.
        Assert.Equal("600000 2.48%", main.entries(0).Key)
        ' Choosing the third display type in the setup dialog hands the quotes to main2's list
        ' view and hides the ticker.
        Answering(Sub() main.mnuSetup.PerformClick(), Sub(form)
                                                          Dim setup As frmSetup = form
                                                          setup.rbType3.Checked = True
                                                          setup.btnSubmit.PerformClick()
                                                      End Sub)
        ' Three rows, one per watch-list entry including the index, must arrive before a row is
        ' read.
        Assert.True(WaitFor(Function() main.main2.lvStock.Items.Count = 3))
        Assert.True(main.main2.Visible)
        Assert.False(main.Visible)
        ' Row 1 is sz000001: code, name, price 11.80, change -0.30, -2.48% and a last column of 0.
        ' The figures agree: 11.80 is 0.30 below 12.10, and 0.30 / 12.10 is 2.48%. The subitems
        ' are turned into their texts so the whole row is compared at once.
        Assert.Equal({"sz000001", "平安银行", "11.80", "-0.30", "-2.48%", "0"}, main.main2.lvStock.Items(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray())
    End Sub

    <Fact>
    Public Sub AlertThatHoldsPopsUpInTheChosenStyle()
        ' This is one alert for sh600000: price greater than 10. The quoted 10.35 meets it, so it
        ' holds on each refresh. Harness.Start deletes StockAlert.xml, so the next test starts
        ' without it.
        File.WriteAllText("StockAlert.xml", "<StockAlert><Alert><Name>浦发银行</Name><Code>sh600000</Code><Item>价格</Item><Condition>大于</Condition><Number>10</Number></Alert></StockAlert>")
        strFresh = "1000"
        For Each style As String In {"1", "2"}
            strAlert = style
            ' The refresh timer is set directly to 1000 ms in each round, alongside the shared
            ' strFresh and strAlert settings.
            main.tmrFresh.Interval = 1000
            ' Style 1 is expected to pop up a TaskBarNotifier, and style 2 a frmStatus window with
            ' the alert text. The wait accepts either window.
            Assert.True(WaitFor(Function() OpenForm(Of TaskBarNotifier)() IsNot Nothing Or OpenForm(Of frmStatus)() IsNot Nothing))
            ' The notifier must be closed, or the second round's wait would be met at once by the
            ' notifier still open. The frmStatus window stays open until after the loop.
            If style = "1" Then OpenForm(Of TaskBarNotifier)().Close() Else Assert.Contains("浦发银行的价格大于10", OpenForm(Of frmStatus)().lblStatus.Text)
        Next
        ' After both rounds, strAlertMsg holds the alert text just once, ended by CrLf.
        Assert.Equal("浦发银行的价格大于10" & vbCrLf, strAlertMsg)
        ' This is closed because OpenForm searches every open window, and a leftover frmStatus
        ' would be found by later tests.
        OpenForm(Of frmStatus)().Close()
    End Sub

    <Fact>
    Public Sub StockInfoShowsTheSelectedQuoteAndOpensItsPagesAndCharts()
        ' Stock info opens without blocking, so it is looked up among the open windows. Using
        ' disposes it at the end.
        main.mnuStockInfo.PerformClick()
        Using info As frmStockInfo = OpenForm(Of frmStockInfo)()
            ' Selecting a row fills the detail labels at once: sh600000's price 10.35 in Red, and
            ' 4500 in lblSellHand5.
            info.lvStock.Items(0).Selected = True
            Assert.Equal("10.35", info.lblPrice.Text)
            Assert.Equal(Color.Red, info.lblPrice.ForeColor)
            Assert.Equal("4500", info.lblSellHand5.Text)
            ' 平安银行 opened above this cost, but its price is below it.
            aStock(1).SetCostPrice("11.9")
            ' The cost is changed before row 1 is selected, so lblGain is shown against the new
            ' cost.
            info.lvStock.Items(1).Selected = True
            Assert.Equal(Color.LimeGreen, info.lblGain.ForeColor)
            info.lvStock.Items(0).Selected = True
            ' btnGSJJ sends the company page for 600000 to the system browser. BrowserOpened waits
            ' for that URL to appear in the log the browser command writes.
            info.btnGSJJ.PerformClick()
            Assert.True(BrowserOpened("http://money.finance.sina.com.cn/corp/go.php/vCI_CorpInfo/stockid/600000.phtml"))
            ' The day chart link goes to webImg instead, whose Text keeps the URL it was last sent
            ' to.
            ClickLink(info.linkDayK)
            Assert.Equal("http://www.quotes.example/charts/dayK.asp?stock=sh600000", info.webImg.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BossKeyHidesAndShows()
        ' The watcher grabs the key within 50 ms of the ticker taking up its settings.
        WaitFor(Function() False, 1)
        For Each visible As Boolean In {False, True}
            ' xdotool types the Alt-W boss key from the settings. The first press must hide both
            ' the ticker and its tray icon, and the second must show both again.
            Process.Start("xdotool", "key alt+w").WaitForExit()
            Assert.True(WaitFor(Function() main.Visible = visible And main.niTray.Visible = visible))
        Next
    End Sub

    <Fact>
    Public Sub EveryMenuItemOpensItsWindow()
        Dim opened As New List(Of String)
        ' Each of these five items opens a modal window. Answering hands the window to the
        ' callback, which records its Name, and then closes it.
        For Each item As ToolStripMenuItem In {main.mnuStockSetup, main.mnuSetup, main.mnuOption, main.mnuAlert, main.mnuAbout}
            Answering(Sub() item.PerformClick(), Sub(form)
                                                     opened.Add(form.Name)
                                                     ' A window whose bounds reach outside the primary
                                                     ' screen adds an extra entry, which breaks the
                                                     ' expected list.
                                                     If Not Screen.PrimaryScreen.Bounds.Contains(form.Bounds) Then opened.Add("off the screen")
                                                     If TypeOf form Is ZensaZo.About.frmAbout Then
                                                         ' frmAbout is closed with its OK button, so OK is
                                                         ' recorded right after its name.
                                                         CType(form, ZensaZo.About.frmAbout).OKButton.PerformClick()
                                                         opened.Add(form.DialogResult.ToString())
                                                     End If
                                                 End Sub)
        Next
        Assert.Equal({"frmStockSetup", "frmSetup", "frmOption", "frmAlert", "frmAbout", "OK"}, opened)
        ' These four open without blocking, so they are clicked plainly and then looked up among
        ' the open windows.
        For Each item As ToolStripMenuItem In {main.mnuSearch, main.mnuStockInfo, main.mnuDapan, main.mnuRSS}
            item.PerformClick()
        Next
        Assert.NotNull(OpenForm(Of frmSearch)())
        Assert.NotNull(OpenForm(Of frmStockInfo)())
        Assert.NotNull(OpenForm(Of frmDapan)())
        Assert.NotNull(OpenForm(Of frmRSS)())
        ' ToArray takes a snapshot first, because closing a form removes it from
        ' Application.OpenForms while the loop runs.
        For Each form As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot main).ToArray()
            form.Close()
        Next
        ' The update check reports through a message box. The action pumps messages for three
        ' seconds so that Answering's timer, which runs only while the action does, can catch the
        ' box and return its text. Here that text says the program is already up to date.
        Assert.Contains("已经是最新版本。", Answering(Sub()
                                                 main.mnuUpdate.PerformClick()
                                                 WaitFor(Function() False, 3)
                                             End Sub))
    End Sub
End Class

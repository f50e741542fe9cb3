Imports System.IO

''' <summary>The news feed, the update check, the log web service and the chart fetches.</summary>
Public Class ServiceTests

    ''' <summary>
    ''' xUnit makes a new ServiceTests for each test, so every test starts with default settings, no
    ''' saved files and the server running.
    ''' </summary>
    Public Sub New()
        Harness.Start()
    End Sub

    <Fact>
    Public Sub NewsFeedListsItemsNumberedWithTheirLinks()
        ' The server answers the feed request with stubdata/news.xml. Only the second LoadItem's
        ' result is compared: items numbered from 1, each title followed by its link and a blank
        ' line.
        Dim feed As New ReadRSS
        feed.LoadItem()
        Assert.Equal("1. 浦发银行发布年度业绩预告" & vbCrLf & "http://finance.google.cn/news/1" & vbCrLf & vbCrLf & _
                     "2. 沪深两市成交额回升" & vbCrLf & "http://finance.google.cn/news/2" & vbCrLf & vbCrLf, feed.LoadItem())
    End Sub

    <Fact>
    Public Sub UpdateCheckComparesTheServersListWithTheLocalOne()
        Dim local As String = File.ReadAllText("UpdateList.xml")
        Try
            ' The program's own UpdateList.xml differs from the server's stubdata copy, so an
            ' update is reported. Once the local file is made identical, none is.
            Assert.True(CheckUpdate())
            File.WriteAllText("UpdateList.xml", File.ReadAllText("stubdata/UpdateList.xml"))
            Assert.False(CheckUpdate())
        Finally
            ' The local file is restored even when an assertion fails, because MainTests reads it
            ' when each of its tests begins.
            File.WriteAllText("UpdateList.xml", local)
        End Try
    End Sub

    <Fact>
    Public Sub SetRegLogSendsTheFourValuesToTheLogService()
        ' SetRegLog sends these four globals. The server pulls the codes, userName, machine and
        ' serialNo elements out of the SOAP body and appends one SetLog line with them to
        ' setlog.log.
        strCodes = "sh600000|10|100"
        strUserName = "tester"
        strMachine = getMachineInfo()
        strSerialNo = "S-1"
        Call New cCalvaZa().SetRegLog()
        ' Contains is used rather than Equal because Harness.Start never deletes setlog.log, so
        ' earlier tests' lines may still be in it.
        Assert.Contains("SetLog codes=sh600000|10|100 userName=tester machine=" & strMachine & " serialNo=S-1" & vbLf, File.ReadAllText(SetLogFile))
    End Sub

    <Fact>
    Public Sub ChartFetchesReportPictures()
        strStockCode = "sh600000"
        Dim calva As New cCalvaZa
        Dim pictures As New Concurrent.ConcurrentBag(Of String)
        ' Each handler records a label only for a picture that came back. The labels go into a
        ' ConcurrentBag, which accepts adds from several threads at once.
        AddHandler calva.GetStockPriceImgComplete, Sub(img, pic) If img IsNot Nothing Then pictures.Add("price" & pic)
        AddHandler calva.GetStockDailyImgComplete, Sub(img, pic) If img IsNot Nothing Then pictures.Add("daily" & pic)
        AddHandler calva.GetStockWeeklyImgComplete, Sub(img, pic) If img IsNot Nothing Then pictures.Add("weekly" & pic)
        AddHandler calva.GetStockMonthlyImgComplete, Sub(img, pic) If img IsNot Nothing Then pictures.Add("monthly" & pic)
        AddHandler calva.GetStockImgComplete, Sub(img) If img.All(Function(i) i IsNot Nothing) Then pictures.Add("four")
        AddHandler calva.GetDapanImgComplete, Sub(img) If img.All(Function(i) i IsNot Nothing) Then pictures.Add("dapan")
        AddHandler calva.GetSHimgComplete, Sub(img) If img IsNot Nothing Then pictures.Add("sh")
        ' Numbers 1 to 4 fetch one chart each. The sorted list below pairs 1 with price, 2 with
        ' daily, 3 with weekly and 4 with monthly.
        For pic As Integer = 1 To 4
            calva.GetImgThreads(pic)
        Next
        calva.GetImgThreads()
        calva.GetDapanImgThreads()
        calva.GetSHimgThreads()
        ' Seven labels are expected: the four single charts, then four, dapan and sh. Sorting
        ' makes the check independent of the order in which the fetches finish.
        Assert.True(WaitFor(Function() pictures.Count = 7))
        Assert.Equal({"daily2", "dapan", "four", "monthly4", "price1", "sh", "weekly3"}, pictures.OrderBy(Function(p) p).ToArray())
    End Sub
End Class

' Fetches stock quotes, chart images, price alerts, update checks and a registration log on worker
' threads, and reports each result through a matching Complete event. The worker methods take no
' parameters. They read shared values such as strStockCode, strStockJobber and the URL bases, so
' callers must set these before starting a job. Each launcher method near the end creates a new
' Thread for one worker, keeps it in the matching public field and starts it. The worker then
' raises its event on that same thread, because RaiseEvent calls handlers on the raising thread,
' so handlers that touch UI controls must marshal back themselves. Many workers catch failures and
' still raise their event, with Nothing or partial data.
Imports System.Threading
Imports StockInfoHelper
Imports System.Web
Imports System.Net
Imports System.IO
Imports System.ComponentModel



''' <summary>
'''cCalvaZa 的摘要描述
''' </summary>
Public Class cCalvaZa
    Inherits System.ComponentModel.Component

#Region " 設計工具產生的程式碼 "


    '元件覆寫 Dispose 以清除元件清單。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call; only then is the designer container
        ' from InitializeComponent released, before the base class runs its own cleanup.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為設計工具所需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下為設計工具所需的程序
    '可以使用設計工具修改它。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

#Region "定義變數"
    ''' <summary>
    ''' Each field holds only the most recent thread started for that job. A new launch replaces the
    ''' reference without stopping or waiting for the earlier thread, so two runs of the same job
    ''' can overlap and raise their events in any order.
    ''' </summary>
    Public GetStockInfoThread As Threading.Thread
    Public GetStockInfoFreshThread As Threading.Thread
    Public GetStockPriceImgThread As Threading.Thread
    Public GetStockDailyImgThread As Threading.Thread
    Public GetStockWeeklyImgThread As Threading.Thread
    Public GetStockMonthlyImgThread As Threading.Thread
    Public GetDapanImgThread As Threading.Thread
    Public ChkUpdateThread As Threading.Thread
    Public ChkUpdate2Thread As Threading.Thread
    Public GetStockJobberThread As Threading.Thread
    Public AlertThread As Threading.Thread
    Public GetStockImgThread As Threading.Thread
    Public ChkRegThread As Threading.Thread
    Public SetRegLogThread As Threading.Thread
    Public GetSHimgThread As Threading.Thread
#End Region

#Region "声明 event 事件"

    '定义“GetStockInfo”事件的委托
    Public Event GetStockInfoComplete(ByVal stock() As Stock)
    Public Event GetStockInfoFreshComplete(ByVal stock() As Stock)
    ''' <summary>
    ''' pic is 1, 2, 3 or 4 for the price, daily, weekly and monthly charts, the same numbers
    ''' GetImgThreads takes, so one handler can tell which picture arrived; img is Nothing when the
    ''' request or the decode failed.
    ''' </summary>
    Public Event GetStockPriceImgComplete(ByVal img As System.Drawing.Bitmap, ByVal pic As Integer)
    Public Event GetStockDailyImgComplete(ByVal img As System.Drawing.Bitmap, ByVal pic As Integer)
    Public Event GetStockWeeklyImgComplete(ByVal img As System.Drawing.Bitmap, ByVal pic As Integer)
    Public Event GetStockMonthlyImgComplete(ByVal img As System.Drawing.Bitmap, ByVal pic As Integer)
    ''' <summary>
    ''' The array has three slots, for the urlSh, urlSz and urlShSz images in that order, and a slot
    ''' that failed holds Nothing.
    ''' </summary>
    Public Event GetDapanImgComplete(ByVal img() As System.Drawing.Bitmap)
    Public Event ChkUpdateComplete(ByVal chk As Boolean)
    Public Event ChkUpdate2Complete(ByVal chk As Boolean)
    Public Event GetStockJobberComplete(ByVal stockJobber() As StockJobber)
    Public Event AlertComplete(ByVal alertInfo As String)
    ''' <summary>
    ''' The array has four slots, for the price, daily, weekly and monthly charts of strStockCode in
    ''' that order.
    ''' </summary>
    Public Event GetStockImgComplete(ByVal img() As System.Drawing.Bitmap)
    Public Event ChkRegComplete(ByVal reg As Boolean)
    Public Event SetRegLogComplete()
    Public Event GetSHimgComplete(ByVal img As System.Drawing.Bitmap)
#End Region

#Region "定義建構子"

    ''' <summary>
    ''' Adding the component to the given container lets that container dispose it along with its
    ''' other components.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。

    End Sub

#End Region

#Region "定義方法"

#Region "一般線程"
    ''' <summary>
    ''' Reads the saved watch list, where each entry has the form code|cost|count and entries are
    ''' separated by commas. It fetches quotes for all codes plus strSZS in one helper call, copies
    ''' each entry's cost and count onto the matching Stock, and raises GetStockInfoComplete.
    ''' </summary>
    Public Sub GetStockInfo()
        Dim lists As String
        Dim listItems() As String
        Dim stockItem() As String
        Dim stockCode As String
        Dim stocks() As Stock = Nothing
        lists = mdlCalvaZa.GetStockXML
        If lists Is Nothing Or lists.Equals("") Then
            stockCode = ""
        Else
            ' A list with no "|" is in the older codes-only form. Each code gets zero cost and
            ' count, so "sh600000,sz000001" becomes "sh600000|0|0,sz000001|0|0", and the list is
            ' saved back so the conversion happens once.
            If lists.IndexOf("|") < 0 Then
                Dim oldItems() As String = lists.Split(",")
                lists = ""
                For i As Integer = 0 To oldItems.Length - 1
                    If i = oldItems.Length - 1 Then
                        lists = lists & oldItems(i) & "|0|0"
                    Else
                        lists = lists & oldItems(i) & "|0|0,"
                    End If
                Next
                mdlCalvaZa.SetStockXML(lists)
            End If
        End If
        ' Only the first field of each entry is kept. For "sh600000|10.5|100,sz000001|0|0" the
        ' request text is "sh600000,sz000001".
        listItems = lists.Split(",")
        For i As Integer = 0 To listItems.Length - 1
            stockItem = listItems(i).Split("|")
            If i = listItems.Length - 1 Then
                stockCode = stockCode & stockItem(0)
            Else
                stockCode = stockCode & stockItem(0) & ","
            End If
        Next
        ' strSZS goes after the user's codes, so the quotes for the watch list come first and keep
        ' the same positions as listItems.
        stockCode = stockCode & "," & strSZS
        If stockCode.Equals("") Then
            RaiseEvent GetStockInfoComplete(Nothing)
        End If
        Dim helper As StockInfoHelper.CalvaZa
        helper = New StockInfoHelper.CalvaZa()
        stocks = helper.GetStock(stockCode)
        ' stocks(i) is paired with listItems(i) by position, not by code. This relies on the
        ' helper returning quotes in request order.
        For i As Integer = 0 To listItems.Length - 1
            stockItem = listItems(i).Split("|")
            ' An entry with fewer than three fields, or a position past the end of stocks, throws
            ' here and is skipped, and that Stock keeps whatever cost and count the helper gave
            ' it.
            Try
                stocks(i).SetCostPrice(stockItem(1))
                stocks(i).SetCount(stockItem(2))
            Catch ex As Exception

            End Try
        Next
        RaiseEvent GetStockInfoComplete(stocks)
    End Sub

    ''' <summary>
    ''' Same steps as GetStockInfo, but on success it raises GetStockInfoFreshComplete, so a refresh
    ''' can be handled apart from the first load.
    ''' </summary>
    Public Sub GetStockInfoFresh()
        Dim lists As String
        Dim listItems() As String
        Dim stockItem() As String
        Dim stockCode As String
        Dim stocks() As Stock = Nothing
        lists = mdlCalvaZa.GetStockXML
        If lists Is Nothing Or lists.Equals("") Then
            stockCode = ""
        Else
            If lists.IndexOf("|") < 0 Then
                Dim oldItems() As String = lists.Split(",")
                lists = ""
                For i As Integer = 0 To oldItems.Length - 1
                    If i = oldItems.Length - 1 Then
                        lists = lists & oldItems(i) & "|0|0"
                    Else
                        lists = lists & oldItems(i) & "|0|0,"
                    End If
                Next
                mdlCalvaZa.SetStockXML(lists)
            End If
        End If
        listItems = lists.Split(",")
        For i As Integer = 0 To listItems.Length - 1
            stockItem = listItems(i).Split("|")
            If i = listItems.Length - 1 Then
                stockCode = stockCode & stockItem(0)
            Else
                stockCode = stockCode & stockItem(0) & ","
            End If
        Next
        stockCode = stockCode & "," & strSZS
        If stockCode.Equals("") Then
            RaiseEvent GetStockInfoComplete(Nothing)
        End If
        Dim helper As StockInfoHelper.CalvaZa
        helper = New StockInfoHelper.CalvaZa()
        stocks = helper.GetStock(stockCode)
        For i As Integer = 0 To listItems.Length - 1
            stockItem = listItems(i).Split("|")
            Try
                stocks(i).SetCostPrice(stockItem(1))
                stocks(i).SetCount(stockItem(2))
            Catch ex As Exception

            End Try
        Next
        RaiseEvent GetStockInfoFreshComplete(stocks)
    End Sub

    ''' <summary>
    ''' Downloads strStockPrice followed by ShortCode(strStockCode) and ".png", decodes it into a
    ''' Bitmap and reports it with pic 1. The daily, weekly and monthly methods below do the same
    ''' with their own URL base and pic 2, 3 and 4.
    ''' </summary>
    Public Sub GetStockPriceImg()
        Try
            ' Get data from a Web page.
            Dim request As WebRequest = WebRequest.Create(strStockPrice & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            ' Get the response.  
            Using response As WebResponse = request.GetResponse()
                Dim img As New System.Drawing.Bitmap(response.GetResponseStream())
                RaiseEvent GetStockPriceImgComplete(img, 1)
            End Using
        Catch ex As Exception
            ' Any network or image decode error still raises the event, with Nothing, so a handler
            ' waiting for this picture always hears back.
            RaiseEvent GetStockPriceImgComplete(Nothing, 1)
        End Try
    End Sub
    Public Sub GetStockDailyImg()
        Try
            ' Get data from a Web page.
            Dim request As WebRequest = WebRequest.Create(strStockDaily & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            Using response As WebResponse = request.GetResponse()
                Dim img As New System.Drawing.Bitmap(response.GetResponseStream())
                RaiseEvent GetStockDailyImgComplete(img, 2)
            End Using
        Catch ex As Exception
            RaiseEvent GetStockDailyImgComplete(Nothing, 2)
        End Try
    End Sub
    Public Sub GetStockWeeklyImg()
        Try
            Dim request As WebRequest = WebRequest.Create(strStockWeekly & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            Using response As WebResponse = request.GetResponse()
                Dim img As New System.Drawing.Bitmap(response.GetResponseStream())
                RaiseEvent GetStockWeeklyImgComplete(img, 3)
            End Using
        Catch ex As Exception
            RaiseEvent GetStockWeeklyImgComplete(Nothing, 3)
        End Try
    End Sub
    Public Sub GetStockMonthlyImg()
        Try
            Dim request As WebRequest = WebRequest.Create(strStockMonthly & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            Using response As WebResponse = request.GetResponse()
                Dim img As New System.Drawing.Bitmap(response.GetResponseStream())
                RaiseEvent GetStockMonthlyImgComplete(img, 4)
            End Using
        Catch ex As Exception
            RaiseEvent GetStockMonthlyImgComplete(Nothing, 4)
        End Try
    End Sub
    ''' <summary>
    ''' Fetches the single image at imgSH and reports it, or Nothing on any failure.
    ''' </summary>
    Public Sub GetSHImg()
        Try
            Dim request As WebRequest = WebRequest.Create(imgSH)
            Using response As WebResponse = request.GetResponse()
                Dim img As New System.Drawing.Bitmap(response.GetResponseStream())
                RaiseEvent GetSHimgComplete(img)
            End Using
        Catch ex As Exception
            RaiseEvent GetSHimgComplete(Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The three downloads run one after another and each has its own Try, so one failed image
    ''' leaves only its slot Nothing and does not stop the others.
    ''' </summary>
    Public Sub GetDapanImg()
        Dim img(2) As System.Drawing.Bitmap

        Try
            Dim request As WebRequest = WebRequest.Create(urlSh)
            Using response As WebResponse = request.GetResponse()
                img(0) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            img(0) = Nothing
        End Try

        Try
            Dim request As WebRequest = WebRequest.Create(urlSz)
            Using response As WebResponse = request.GetResponse()
                img(1) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            img(1) = Nothing
        End Try

        Try
            Dim request As WebRequest = WebRequest.Create(urlShSz)
            Using response As WebResponse = request.GetResponse()
                img(2) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            img(2) = Nothing
        End Try

        RaiseEvent GetDapanImgComplete(img)
    End Sub

    ''' <summary>
    ''' ChkUpdate and ChkUpdate2 make the same CheckUpdate call. They raise different events so that
    ''' two separate callers can each react to their own check.
    ''' </summary>
    Public Sub ChkUpdate()
        Dim chk As Boolean
        chk = mdlCalvaZa.CheckUpdate()
        RaiseEvent ChkUpdateComplete(chk)
    End Sub

    Public Sub ChkUpdate2()
        Dim chk As Boolean
        chk = mdlCalvaZa.CheckUpdate()
        RaiseEvent ChkUpdate2Complete(chk)
    End Sub

    ''' <summary>
    ''' Loads the list for strStockJobber through the helper. An exception here is not caught, so no
    ''' event is raised on that thread.
    ''' </summary>
    Public Sub GetStockJobber()
        Dim jobbers() As StockJobber
        Dim helper As StockInfoHelper.CalvaZa
        helper = New StockInfoHelper.CalvaZa()
        jobbers = helper.GetStockJobber(strStockJobber)
        RaiseEvent GetStockJobberComplete(jobbers)
    End Sub

    ''' <summary>
    ''' Reads the saved alert rows, fetches quotes once for all alerted codes, and joins the text
    ''' that checkAlert returns for each row into one string reported by AlertComplete.
    ''' </summary>
    Public Sub Alert()
        Dim helper As StockInfoHelper.CalvaZa
        helper = New StockInfoHelper.CalvaZa()
        Dim alertInfo As String = ""
        ' Any exception while reading the alerts, fetching or comparing ends the checks: a missing
        ' StockAlert.xml, or one with no alert, reports nothing. Text gathered up to that point is
        ' still reported, and an empty string means nothing matched.
        Try
            Dim alertStockCode As Array = mdlCalvaZa.ReadAlert()
            Dim alertCode As String = ""
            For i As Integer = 0 To alertStockCode.Length - 1
                ' A code is added only if its text is not already in alertCode, so rows A, B, A
                ' give "A,B," and each stock is requested once even when several alerts share it.
                If Not alertCode.IndexOf(alertStockCode(i)(1)) <> -1 Then
                    alertCode += alertStockCode(i)(1) + ","
                End If
            Next
            Dim stocks() As Stock = helper.GetStock(alertCode)
            For i As Integer = 0 To alertStockCode.Length - 1
                For j As Integer = 0 To stocks.Length - 1
                    ' Every alert row is compared with every quote by code, so two alerts on the
                    ' same stock each get their own checkAlert call on the same quote.
                    If alertStockCode(i)(1).Equals(stocks(j).GetCode) Then
                        ' Fields 4, 3 and 2 of the row are passed in that order; an empty result
                        ' means that alert did not fire.
                        Dim complete As String = mdlCalvaZa.checkAlert(stocks(j), alertStockCode(i)(4), alertStockCode(i)(3), alertStockCode(i)(2)) '將警示股票判斷是否要顯示
                        If Not complete.Equals("") Then
                            alertInfo += complete
                        End If
                    End If
                Next
            Next
        Catch ex As Exception

        End Try
        RaiseEvent AlertComplete(alertInfo)
    End Sub

    ''' <summary>
    ''' Builds four chart URLs from a market folder and the short code and fills slots 0 to 3 with
    ''' the price, daily, weekly and monthly images; each slot is Nothing if its download fails.
    ''' </summary>
    Public Sub GetStockImg()
        Dim stockImg(3) As System.Drawing.Bitmap
        Dim shh As String
        ' Codes that start with "sh" use folder "0" and all others "1". For "sh600000" the daily
        ' URL is strStockDaily & "0/day/" & ShortCode & ".png".
        If Left(strStockCode, 2) = "sh" Then
            shh = "0"
        Else
            shh = "1"
        End If
        Try
            ' Get data from a Web page.
            Dim request As WebRequest = WebRequest.Create(strStockPrice & shh & "/" & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            ' Get the response.  
            Using response As WebResponse = request.GetResponse()
                stockImg(0) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            stockImg(0) = Nothing
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create(strStockDaily & shh & "/day/" & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            Using response As WebResponse = request.GetResponse()
                stockImg(1) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            stockImg(1) = Nothing
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create(strStockWeekly & shh & "/week/" & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            Using response As WebResponse = request.GetResponse()
                stockImg(2) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            stockImg(2) = Nothing
        End Try
        Try
            Dim request As WebRequest = WebRequest.Create(strStockMonthly & shh & "/month/" & mdlCalvaZa.ShortCode(strStockCode) & ".png")
            Using response As WebResponse = request.GetResponse()
                stockImg(3) = New System.Drawing.Bitmap(response.GetResponseStream())
            End Using
        Catch ex As Exception
            stockImg(3) = Nothing
        End Try
        RaiseEvent GetStockImgComplete(stockImg)
    End Sub

    ''' <summary>
    ''' Sets the shared flag mdlConstant.boolReg and reports it with ChkRegComplete, so other code
    ''' can read the same flag later.
    ''' </summary>
    Public Sub ChkReg()
        Dim update As New CalvaZa.StockWS.StockInfo
        Try
            mdlConstant.boolReg = True
        Catch ex As Exception
            mdlConstant.boolReg = False
        End Try
        RaiseEvent ChkRegComplete(mdlConstant.boolReg)
    End Sub

    ''' <summary>
    ''' Sends strCodes, strUserName, strMachine and strSerialNo to the web service's SetLog. A
    ''' failed call is ignored and SetRegLogComplete is raised either way, with no success flag.
    ''' </summary>
    Public Sub SetRegLog()
        Dim update As New CalvaZa.StockWS.StockInfo
        Try
            update.SetLog(strCodes, strUserName, strMachine, strSerialNo)
        Catch ex As Exception

        End Try
        RaiseEvent SetRegLogComplete()
    End Sub
#End Region

#Region "分层处理函数，供某些非同级流程密切调用"
    ''' <summary>
    ''' type 0 starts GetStockInfo and type 1 starts GetStockInfoFresh; any other value starts
    ''' nothing and raises no event.
    ''' </summary>
    Public Sub Trans(ByVal type As Integer)
        Select Case type
            Case 0
                GetStockInfoThread = New Threading.Thread(AddressOf Me.GetStockInfo)
                GetStockInfoThread.Start()
            Case 1
                GetStockInfoFreshThread = New Threading.Thread(AddressOf Me.GetStockInfoFresh)
                GetStockInfoFreshThread.Start()
        End Select
    End Sub

    Public Sub ZS()
        GetStockJobberThread = New Threading.Thread(AddressOf Me.GetStockJobber)
        GetStockJobberThread.Start()
    End Sub

    ''' <summary>
    ''' threadNumber 1 to 4 starts the price, daily, weekly or monthly fetcher, matching the pic
    ''' value its event reports; other values do nothing.
    ''' </summary>
    Public Sub GetImgThreads(ByVal threadNumber As Integer)
        Select Case threadNumber
            Case 1
                GetStockPriceImgThread = New Threading.Thread(AddressOf Me.GetStockPriceImg)
                GetStockPriceImgThread.Start()
            Case 2
                GetStockDailyImgThread = New Threading.Thread(AddressOf Me.GetStockDailyImg)
                GetStockDailyImgThread.Start()
            Case 3
                GetStockWeeklyImgThread = New Threading.Thread(AddressOf Me.GetStockWeeklyImg)
                GetStockWeeklyImgThread.Start()
            Case 4
                GetStockMonthlyImgThread = New Threading.Thread(AddressOf Me.GetStockMonthlyImg)
                GetStockMonthlyImgThread.Start()
        End Select
    End Sub

    ''' <summary>
    ''' The overload with no arguments starts GetStockImg instead, which fetches all four charts on
    ''' one thread and reports them together.
    ''' </summary>
    Public Sub GetImgThreads()
        GetStockImgThread = New Threading.Thread(AddressOf Me.GetStockImg)
        GetStockImgThread.Start()
    End Sub

    Public Sub GetDapanImgThreads()
        GetDapanImgThread = New Threading.Thread(AddressOf Me.GetDapanImg)
        GetDapanImgThread.Start()
    End Sub

    Public Sub ChkUpdateThreads()
        ChkUpdateThread = New Threading.Thread(AddressOf Me.ChkUpdate)
        ChkUpdateThread.Start()
    End Sub

    Public Sub ChkUpdate2Threads()
        ChkUpdate2Thread = New Threading.Thread(AddressOf Me.ChkUpdate2)
        ChkUpdate2Thread.Start()
    End Sub

    Public Sub AlertThreads()
        AlertThread = New Threading.Thread(AddressOf Me.Alert)
        AlertThread.Start()
    End Sub

    Public Sub ChkRegThreads()
        ChkRegThread = New Threading.Thread(AddressOf Me.ChkReg)
        ChkRegThread.Start()
    End Sub

    Public Sub SetRegLogThreads()
        SetRegLogThread = New Threading.Thread(AddressOf Me.SetRegLog)
        SetRegLogThread.Start()
    End Sub

    Public Sub GetSHimgThreads()
        GetSHimgThread = New Threading.Thread(AddressOf Me.GetSHImg)
        GetSHimgThread.Start()
    End Sub

#End Region

#End Region

End Class

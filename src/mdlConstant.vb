' Holds the program's shared state as public module fields that any code can read and write
' directly. This state covers product details, user settings kept as strings, base addresses for
' charts and info pages, and user and machine fields. It also holds the current stock data arrays.
' Each field keeps the default shown here until other code overwrites it.
Imports System
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient

Module mdlConstant
    Public strProductName As String = "晨星迷你股票机"
    Public strVersion As String = "0.9.9"
    Public strAuthor As String = "晨星制造"
    Public strReleaseDate As String = "2015-7-28" '项目持续开发中,更新只能以天为单位,否则容易和已有版本号混乱
    Public strUrl As String = "http://www.ministock.example"
    Public strEmail As String = "author@ministock.example"
    Public strQQ As String = "10000001"
    Public strMsn As String = "author@ministock.example"

    '系统设置
    Public strCodes As String = ""
    ''' <summary>
    ''' Numeric settings are stored as strings, so callers must convert them before use.
    ''' </summary>
    Public strScroll As String = "30"
    Public strFresh As String = "30000"
    Public strShow As String = "1"
    Public strOpacity As String = "100"
    Public strScrollType As String = "1"
    Public strStyle As String = "0"
    Public strAlert As String = "0"
    Public strBK As String = "Alt-W"
    Public strSZS As String = ""
    ''' <summary>
    ''' Holds a comma-separated list of names rather than a single value, so it must be split before
    ''' use.
    ''' </summary>
    Public strColumn As String = "strCode,strName,strPrice"

    '公共链接
    Public strBBS As String = "http://www.ministock.example/stock/dig/"
    Public strFAQ As String = "http://www.ministock.example/stock/faq.htm"
    Public strHelp As String = "http://www.ministock.example/stock/help.htm"
    Public str5188Web As String = "http://www.5188588.com/"
    Public strAD1 As String = "http://www.ministock.example/stock/AD/AD1.htm"
    Public strAD2 As String = "http://www.ministock.example/stock/AD/AD2.htm"

    Public urlSh As String = "http://image.sinajs.cn/newchart/min/n/sh000001.gif"
    Public urlSz As String = "http://image.sinajs.cn/newchart/min/n/sz399001.gif"
    Public urlShSz As String = "http://image.sinajs.cn/newchart/min/n/sh000300.gif"

    ''' <summary>
    ''' Ends with an open query parameter, so a value is appended to form the full address.
    ''' </summary>
    Public urlStockInfo As String = "http://www.ministock.example/stock/AD/StockInfo.asp?q="

    Public imgSH As String = "http://stock.baidu.com/cn/chart/sf/0/1A0001.png"
    '注册表
    Public strUserName As String = ""
    Public strMachine As String = ""
    Public strSerialNo As String = ""
    ''' <summary>
    ''' Starts as True, so this flag holds until other code sets it to False.
    ''' </summary>
    Public boolReg As Boolean = True

    Public strDapanMini As String = "http://image.sinajs.cn/newchart/small/bsh000300.gif"
    ''' <summary>
    ''' These bases end in a slash so that a file name can be appended. The daily, weekly and
    ''' monthly bases are identical.
    ''' </summary>
    Public strStockPrice As String = "http://stock.baidu.com/cn/chart/bf/"
    Public strStockDaily As String = "http://stock.baidu.com/cn/img/chart/"
    Public strStockWeekly As String = "http://stock.baidu.com/cn/img/chart/"
    Public strStockMonthly As String = "http://stock.baidu.com/cn/img/chart/"

    ''' <summary>
    ''' Comma-separated codes, each a two-letter market prefix followed by six digits.
    ''' </summary>
    Public strStockJobber As String = "sh000001,sh000003,sz399001,sh000300"
    Public strStockCode As String = ""


    Public intHeight As Integer = 25
    Public strInfo As String = "晨星迷你股票机:数据加载中……"
    Public strStockJobberInfo As String = ""

    ''' <summary>
    ''' These arrays start as Nothing rather than empty, so readers must check them before indexing
    ''' or taking their length.
    ''' </summary>
    Public aStock() As StockInfoHelper.Stock = Nothing
    Public aStockJobber() As StockInfoHelper.StockJobber = Nothing
    Public strTopTen As String = ""
    Public strAlertMsg As String = ""
End Module

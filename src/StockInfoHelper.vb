Imports System.IO
Imports System.Net
Imports System.Text

Namespace Global.StockInfoHelper

    ''' <summary>
    ''' One quote of the quote server: the 32 fields of a "var hq_str_code=..." line, plus the cost
    ''' price and count the user keeps for it.
    ''' </summary>
    Public Class Stock
        ''' <summary>
        ''' The code exactly as the caller gave it, for example without the s_ prefix that
        ''' GetStockJobber adds. It stays empty for a Stock made with the parameterless constructor.
        ''' </summary>
        Private m_Code As String = ""
        ''' <summary>
        ''' The quote fields in the server's order. The default is an empty array, so Field returns
        ''' "" for every index instead of failing when nothing was loaded.
        ''' </summary>
        Private m_Fields() As String = {}
        ''' <summary>
        ''' Cost price and count are the user's own data and never come from the server. They stay
        ''' "0" until SetCostPrice or SetCount is called; GetStock and New(code) never set them.
        ''' </summary>
        Private m_CostPrice As String = "0"
        Private m_Count As String = "0"

        ''' <summary>
        ''' With no code and no fields, every getter gives "". GetScale then gives 停盘 because
        ''' Val("") is 0.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>Loads one quote; an unknown code leaves the name empty.</summary>
        Public Sub New(ByVal code As String)
            ' Sends a one-code request through CalvaZa.GetStock and keeps its first element. Only
            ' the code and the field array reference are taken over, so the cost price and count
            ' of the new object stay "0".
            Dim loaded As Stock = New CalvaZa().GetStock(code)(0)
            m_Code = loaded.m_Code
            m_Fields = loaded.m_Fields
        End Sub

        ''' <summary>
        ''' Used by CalvaZa.GetStock to wrap each parsed answer. The array is kept as given, so a
        ''' code the server did not answer arrives as an empty array.
        ''' </summary>
        Friend Sub New(ByVal code As String, ByVal fields() As String)
            m_Code = code
            m_Fields = fields
        End Sub

        ''' <summary>
        ''' Bounds-checked read. An index past the fields the server sent gives "" rather than an
        ''' exception, so a code missing from the answer yields an empty name, price and so on.
        ''' </summary>
        Private Function Field(ByVal index As Integer) As String
            If index < m_Fields.Length Then Return m_Fields(index)
            Return ""
        End Function

        Public Function GetCode() As String
            Return m_Code
        End Function
        ''' <summary>
        ''' Each getter returns the field at a fixed position of the server's comma list. The
        ''' position is the only link between a getter and its meaning, so the numbers must follow
        ''' the answer's field order.
        ''' </summary>
        Public Function GetName() As String
            Return Field(0)
        End Function
        Public Function GetToday() As String
            Return Field(1)
        End Function
        Public Function GetYestoday() As String
            Return Field(2)
        End Function
        Public Function GetPrice() As String
            Return Field(3)
        End Function
        Public Function GetHigh() As String
            Return Field(4)
        End Function
        Public Function GetLow() As String
            Return Field(5)
        End Function
        Public Function GetBuy() As String
            Return Field(6)
        End Function
        Public Function GetSell() As String
            Return Field(7)
        End Function
        Public Function GetCjl() As String
            Return Field(8)
        End Function
        Public Function GetCje() As String
            Return Field(9)
        End Function
        ''' <summary>
        ''' The five buy levels come as pairs, hand count then price, in fields 10 to 19. The sell
        ''' levels repeat the same pattern in fields 20 to 29.
        ''' </summary>
        Public Function GetBuyHand1() As String
            Return Field(10)
        End Function
        Public Function GetBuyPrice1() As String
            Return Field(11)
        End Function
        Public Function GetBuyHand2() As String
            Return Field(12)
        End Function
        Public Function GetBuyPrice2() As String
            Return Field(13)
        End Function
        Public Function GetBuyHand3() As String
            Return Field(14)
        End Function
        Public Function GetBuyPrice3() As String
            Return Field(15)
        End Function
        Public Function GetBuyHand4() As String
            Return Field(16)
        End Function
        Public Function GetBuyPrice4() As String
            Return Field(17)
        End Function
        Public Function GetBuyHand5() As String
            Return Field(18)
        End Function
        Public Function GetBuyPrice5() As String
            Return Field(19)
        End Function
        Public Function GetSellHand1() As String
            Return Field(20)
        End Function
        Public Function GetSellPrice1() As String
            Return Field(21)
        End Function
        Public Function GetSellHand2() As String
            Return Field(22)
        End Function
        Public Function GetSellPrice2() As String
            Return Field(23)
        End Function
        Public Function GetSellHand3() As String
            Return Field(24)
        End Function
        Public Function GetSellPrice3() As String
            Return Field(25)
        End Function
        Public Function GetSellHand4() As String
            Return Field(26)
        End Function
        Public Function GetSellPrice4() As String
            Return Field(27)
        End Function
        Public Function GetSellHand5() As String
            Return Field(28)
        End Function
        Public Function GetSellPrice5() As String
            Return Field(29)
        End Function
        Public Function GetDate() As String
            Return Field(30)
        End Function
        Public Function GetTime() As String
            Return Field(31)
        End Function

        ''' <summary>The change against the previous close as a percentage, or 停盘 when the price is 0.</summary>
        Public Function GetScale() As String
            ' Val reads the leading number and gives 0 for "" or non-numeric text. An empty or
            ' unknown quote therefore also reports 停盘.
            If Val(GetPrice()) = 0 Then Return "停盘"
            ' Example: a price of 10.5 against a previous close of 10 gives 0.5 / 10 × 100 =
            ' "5.00%". A price of 9.5 gives "-5.00%".
            Return ((Val(GetPrice()) - Val(GetYestoday())) / Val(GetYestoday()) * 100).ToString("0.00") & "%"
        End Function

        ''' <summary>The change amount against the previous close, 0 when the price is 0.</summary>
        Public Function GetStatus() As String
            If Val(GetPrice()) = 0 Then Return "0.00"
            ' Example: a price of 9.8 against a previous close of 10 gives "-0.20". It is
            ' formatted to two decimals like GetScale, but without a sign for rises beyond the
            ' digits.
            Return (Val(GetPrice()) - Val(GetYestoday())).ToString("0.00")
        End Function

        Public Function GetCostPrice() As String
            Return m_CostPrice
        End Function
        ''' <summary>
        ''' The text is stored as given, without any check. Readers such as frmMain.Gain convert it
        ''' with Val, so non-numeric text counts as 0 there.
        ''' </summary>
        Public Sub SetCostPrice(ByVal costPrice As String)
            m_CostPrice = costPrice
        End Sub
        Public Function GetCount() As String
            Return m_Count
        End Function
        Public Sub SetCount(ByVal count As String)
            m_Count = count
        End Sub
    End Class

    ''' <summary>An index in the short form: code, name, price, change and change percent.</summary>
    Public Class StockJobber
        ''' <summary>
        ''' The code as asked, without the s_ prefix that was sent to the server.
        ''' </summary>
        Private m_Code As String
        ''' <summary>
        ''' The fields of the short answer: name, price, change and change percent, at positions 0
        ''' to 3.
        ''' </summary>
        Private m_Fields() As String

        Friend Sub New(ByVal code As String, ByVal fields() As String)
            m_Code = code
            m_Fields = fields
        End Sub

        Public Function GetCode() As String
            Return m_Code
        End Function
        Public Function GetName() As String
            Return m_Fields(0)
        End Function
        Public Function GetPrice() As String
            Return m_Fields(1)
        End Function
        Public Function GetStatus() As String
            Return m_Fields(2)
        End Function
        ''' <summary>
        ''' The raw percentage number without a "%" sign. frmMain appends the sign when it builds
        ''' the tray text.
        ''' </summary>
        Public Function GetScale() As String
            Return m_Fields(3)
        End Function
    End Class

    ''' <summary>Client of the quote server.</summary>
    Public Class CalvaZa
        ''' <summary>
        ''' The comma-joined codes are appended directly after list=. One request therefore carries
        ''' every code.
        ''' </summary>
        Private Const QUOTE_URL As String = "http://hq.sinajs.cn/list="

        ''' <summary>
        ''' Asks for every code of the comma-separated list in one request and returns the fields of
        ''' each, by code, in the order asked; empty codes are skipped. Nothing when the server can't
        ''' be reached.
        ''' </summary>
        Private Function Load(ByVal codes() As String) As String()()
            Dim answer As String
            Try
                ' A single GET fetches all the codes at once. Only a WebException is turned into
                ' Nothing; any other failure propagates to the caller.
                Dim response As WebResponse = WebRequest.Create(QUOTE_URL & String.Join(",", codes)).GetResponse()
                ' The server's answer is decoded as GB2312 so that the Chinese stock names read
                ' correctly.
                Using reader As New StreamReader(response.GetResponseStream(), Encoding.GetEncoding("gb2312"))
                    answer = reader.ReadToEnd()
                End Using
            Catch ex As WebException
                Return Nothing
            End Try
            Dim quotes As New Hashtable
            ' Splitting on both CR and LF while dropping empty entries means CRLF line ends leave
            ' no blank lines behind.
            For Each line As String In answer.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                Dim start As Integer = line.IndexOf("""")
                ' Only lines that begin with var hq_str_ and contain a quote after their first
                ' character are parsed. All other lines are ignored.
                If line.StartsWith("var hq_str_") And start > 0 Then
                    ' The value is the text between the first and the last quote on the line.
                    Dim text As String = line.Substring(start + 1, line.LastIndexOf("""") - start - 1)
                    ' The key is the text between the 11-character prefix and "=". For example,
                    ' var hq_str_s_abc="x,1,2,3"; stores {"x","1","2","3"} under s_abc. An empty
                    ' value becomes an empty array, and a code repeated in the answer keeps its
                    ' last line.
                    quotes(line.Substring(11, line.IndexOf("=") - 11)) = IIf(text = "", New String() {}, text.Split(","c))
                End If
            Next
            ' The result follows the order of the request, not of the answer. A code missing from
            ' the answer gets an empty array, and a code asked twice gets the same array both
            ' times.
            Dim result(codes.Length - 1)() As String
            For i As Integer = 0 To codes.Length - 1
                result(i) = quotes(codes(i))
                If result(i) Is Nothing Then result(i) = New String() {}
            Next
            Return result
        End Function

        Private Shared Function SplitCodes(ByVal codes As String) As String()
            ' Example: "a,,b," gives {"a","b"}. An empty string gives an empty array, so GetStock
            ' then returns an empty array.
            Return codes.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        End Function

        Public Function GetStock(ByVal codes As String) As Stock()
            Dim list() As String = SplitCodes(codes)
            Dim fields()() As String = Load(list)
            ' Nothing is passed on unchanged, so a caller can tell an unreachable server apart
            ' from an unknown code, which yields empty fields.
            If fields Is Nothing Then Return Nothing
            Dim stocks(list.Length - 1) As Stock
            For i As Integer = 0 To list.Length - 1
                ' Index i pairs the i-th asked code with the i-th field array. This relies on Load
                ' returning the results in request order.
                stocks(i) = New Stock(list(i), fields(i))
            Next
            Return stocks
        End Function

        Public Function GetStockJobber(ByVal codes As String) As StockJobber()
            Dim list() As String = SplitCodes(codes)
            Dim shortCodes(list.Length - 1) As String
            For i As Integer = 0 To list.Length - 1
                ' Example: "abc,def" is sent as "s_abc,s_def" to get the short answer. The
                ' StockJobber objects still keep the plain codes.
                shortCodes(i) = "s_" & list(i)
            Next
            Dim fields()() As String = Load(shortCodes)
            If fields Is Nothing Then Return Nothing
            Dim jobbers(list.Length - 1) As StockJobber
            For i As Integer = 0 To list.Length - 1
                jobbers(i) = New StockJobber(list(i), fields(i))
            Next
            Return jobbers
        End Function
    End Class

End Namespace

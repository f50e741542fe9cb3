' Stand-in for the outside servers the program talks to: the quote server, the chart hosts, the news
' feed, the update site and the log web service. It listens on 127.0.0.1 as the program's HTTP proxy
' and answers every URL itself:
'   /list=code,...            the quote protocol, from the quotes file ("var hq_str_code=...;" lines)
'   *.png, *.gif              a placeholder picture that names the URL
'   ...output=rss             DATA_FOLDER/news.xml
'   .../UpdateList.xml        DATA_FOLDER/UpdateList.xml
'   POST *.asmx               the SetLog SOAP call, appended to LOG_FILE
' Usage: mono StubServer.exe PORT QUOTES_FILE DATA_FOLDER LOG_FILE [PARENT_PID]
' With PARENT_PID it stops when that process has ended.
Imports System.Diagnostics
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Xml

Module StubServer
    Private quotes As New Dictionary(Of String, String())
    Private dataFolder, logFile As String
    Private ReadOnly drawing As New Object

    Sub Main(ByVal args() As String)
        For Each line As String In File.ReadAllLines(args(1), Encoding.UTF8)
            If line.StartsWith("var hq_str_") Then
                Dim eq As Integer = line.IndexOf("=")
                quotes(line.Substring(11, eq - 11)) = line.Substring(eq + 2, line.LastIndexOf("""") - eq - 2).Split(","c)
            End If
        Next
        dataFolder = args(2)
        logFile = args(3)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(0))
        If args.Length > 4 Then ThreadPool.QueueUserWorkItem(AddressOf WatchParent, CInt(args(4)))
        Do
            ThreadPool.QueueUserWorkItem(AddressOf Serve, listener.AcceptTcpClient())
        Loop
    End Sub

    Private Sub WatchParent(ByVal pid As Object)
        Try
            Do
                Thread.Sleep(1000)
            Loop Until Process.GetProcessById(pid).HasExited
        Catch ex As ArgumentException
        End Try
        Environment.Exit(0)
    End Sub

    Private Function ReadLine(ByVal stream As Stream) As String
        Dim bytes As New List(Of Byte)
        Do
            Dim b As Integer = stream.ReadByte()
            If b = -1 Or b = 10 Then Exit Do
            If b <> 13 Then bytes.Add(CByte(b))
        Loop
        Return Encoding.UTF8.GetString(bytes.ToArray())
    End Function

    Private Sub Serve(ByVal state As Object)
        Try
            Using client As TcpClient = CType(state, TcpClient), stream As NetworkStream = client.GetStream()
                Dim url As String = ReadLine(stream).Split(" "c)(1)
                Dim length As Integer = 0
                Do
                    Dim header As String = ReadLine(stream).ToLowerInvariant()
                    If header = "" Then Exit Do
                    ' Only a Content-Length body is read. A request sent with chunked transfer
                    ' encoding, which HTTP/1.1 servers accept, has its body left unread here.
                    If header.StartsWith("content-length:") Then length = CInt(header.Substring(15).Trim())
                    If header.StartsWith("expect:") Then Send(stream, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                Loop
                Dim body(length - 1) As Byte
                Dim read As Integer = 0
                While read < length
                    read += stream.Read(body, read, length - read)
                End While
                Dim contentType As String = "text/plain"
                Dim answer() As Byte = Reply(url, Encoding.UTF8.GetString(body), contentType)
                Dim status As String = IIf(answer Is Nothing, "404 Not Found", "200 OK")
                If answer Is Nothing Then answer = New Byte() {}
                Send(stream, "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf & _
                     "Content-Length: " & answer.Length & vbCrLf & "Connection: close" & vbCrLf & "Proxy-Connection: close" & vbCrLf & vbCrLf)
                stream.Write(answer, 0, answer.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    Private Sub Send(ByVal stream As Stream, ByVal text As String)
        Dim bytes() As Byte = Encoding.ASCII.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    Private Function Reply(ByVal url As String, ByVal body As String, ByRef contentType As String) As Byte()
        Dim path As String = New Uri(url).AbsolutePath
        If url.Contains("/list=") Then
            Dim answer As New StringBuilder
            For Each code As String In url.Substring(url.IndexOf("/list=") + 6).Split(","c)
                answer.Append("var hq_str_" & code & "=""" & Quote(code) & """;" & vbLf)
            Next
            Return Encoding.GetEncoding("gb2312").GetBytes(answer.ToString())
        ElseIf path.EndsWith(".png") Or path.EndsWith(".gif") Then
            contentType = "image/" & path.Substring(path.Length - 3)
            Return Picture(url, IIf(path.EndsWith(".png"), ImageFormat.Png, ImageFormat.Gif))
        ElseIf url.Contains("output=rss") Then
            contentType = "text/xml"
            Return File.ReadAllBytes(IO.Path.Combine(dataFolder, "news.xml"))
        ElseIf path.EndsWith("/UpdateList.xml") Then
            contentType = "text/xml"
            Return File.ReadAllBytes(IO.Path.Combine(dataFolder, "UpdateList.xml"))
        ElseIf path.EndsWith(".asmx") Then
            Dim doc As New XmlDocument
            doc.LoadXml(body)
            Dim values As New List(Of String)
            For Each name As String In New String() {"codes", "userName", "machine", "serialNo"}
                values.Add(name & "=" & doc.GetElementsByTagName(name)(0).InnerText)
            Next
            File.AppendAllText(logFile, "SetLog " & String.Join(" ", values.ToArray()) & vbLf)
            contentType = "text/xml; charset=utf-8"
            Return Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"">" & _
                "<soap:Body><SetLogResponse xmlns=""http://tempuri.org/"" /></soap:Body></soap:Envelope>")
        End If
        Return Nothing
    End Function

    ''' <summary>The fields of a code: the full line as stored, or the short index form for "s_" codes, or empty.</summary>
    Private Function Quote(ByVal code As String) As String
        Dim key As String = If(code.StartsWith("s_"), code.Substring(2), code)
        If Not quotes.ContainsKey(key) Then Return ""
        Dim f() As String = quotes(key)
        If Not code.StartsWith("s_") Then Return String.Join(",", f)
        Dim price As Double = Val(f(3)), prevClose As Double = Val(f(2))
        Return String.Join(",", New String() {f(0), f(3), (price - prevClose).ToString("0.00"), ((price - prevClose) / prevClose * 100).ToString("0.00"), f(8), f(9)})
    End Function

    ''' <summary>One picture at a time: Mono's System.Drawing crashes the process when threads draw text at once.</summary>
    Private Function Picture(ByVal url As String, ByVal format As ImageFormat) As Byte()
        SyncLock drawing
            Using image As New Bitmap(400, 200), g As Graphics = Graphics.FromImage(image), stream As New MemoryStream
                g.Clear(Color.White)
                g.DrawString(url, SystemFonts.DefaultFont, Brushes.Black, New RectangleF(4, 4, 392, 192))
                image.Save(stream, format)
                Return stream.ToArray()
            End Using
        End SyncLock
    End Function
End Module

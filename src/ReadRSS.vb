' Downloads an RSS feed from a fixed address and turns each item into a numbered block of its
' title and link. The blocks are returned as one string, and the same text is also kept in a
' field.
Imports System.Xml

Public Class ReadRSS
    Private rssurl As String = "http://finance.google.cn/finance?morenews=10&rating=1&q=SHA:601001&output=rss"
    Private s As String = ""

    Public Function LoadItem() As String
        Dim da As New ArrayList
        Dim doc As New XmlDocument
        ' The field is cleared first because it keeps its text between calls, and each call
        ' rebuilds it from scratch.
        s = ""
        doc.Load(rssurl)
        Dim Itemlist As XmlNodeList = doc.SelectNodes("/rss/channel/item")
        ' Items are numbered from 1 while num counts from 0, so the third item gets "3. ". An
        ' empty feed returns an empty string.
        Dim i As Integer = 1
        For num As Integer = 0 To Itemlist.Count - 1
            '记录在Arraylist
            da.Add(i & ". " & Itemlist(num).SelectSingleNode("title").InnerText & vbCrLf & Itemlist(num).SelectSingleNode("link").InnerText & vbCrLf & vbCrLf)  '原始方法，这种方法在未来不能满足需求的时候往往会有很多不足，一般尽可能用对象方法
            i += 1
        Next

        For num2 As Integer = 0 To da.Count - 1            '读取Arraylist
            s = s & da(num2).ToString
        Next

        Return s
    End Function
End Class

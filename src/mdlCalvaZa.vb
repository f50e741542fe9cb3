Imports System.Xml
Imports System.IO
Imports StockInfoHelper
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Management

''' <summary>
''' Shared helpers for a stock ticker application. They check for program updates, read and write
''' small XML settings files beside the executable (saved stock code, display options,
''' registration), evaluate price and volume alerts, convert stock codes between short and
''' market-prefixed forms, build a hardware-based machine code, marshal work onto the UI thread,
''' open URLs and append exception logs. Every setter rebuilds its whole file with XmlTextWriter.
''' Every getter streams the file with XmlTextReader, remembering the last element name it saw so
''' the following text node lands in the right slot. Most routines swallow errors and return empty
''' strings, blank arrays or Nothing. chkReg combines GetRegXML and getMachineInfo and stores the
''' results in module-level registration fields.
''' </summary>
Module mdlCalvaZa

    '系统升级。
    Public Function CheckUpdate() As Boolean
        ' Returns True only when CheckForUpdate reports at least one file to update. Failing to
        ' load the local list, to build the temp path or to download the remote list yields False
        ' instead of an exception. The local UpdateList.xml beside the executable supplies both
        ' the site base address and the application id.
        Dim strUpdataurl As String = Application.StartupPath + "\UpdateList.xml"
        Dim CurrentFileName As String = String.Empty
        Dim intCount As Integer
        Dim strCompareXmlPath As String
        Dim objXmlFiles As AutoUpdate.XmlFiles = Nothing
        Dim htNeedDownFiles As Hashtable
        strCompareXmlPath = ""
        intCount = 0
        Try
            ' A missing or malformed local list makes the constructor throw, which ends the check
            ' with False.
            objXmlFiles = New AutoUpdate.XmlFiles(strUpdataurl)
        Catch
            Return False
        End Try
        ' The remote list address is the Url node's value with "/UpdateList.xml" appended, so a
        ' Url value of X becomes X/UpdateList.xml.
        Dim strUpdateSiteUrl As String = objXmlFiles.GetNodeValue("//Url")
        Dim objAppUpdater = New AutoUpdate.AppUpdater
        objAppUpdater.UpdaterUrl = strUpdateSiteUrl + "/UpdateList.xml"
        '创建临时文件目录，下载更新的情况列表xml文件到本地目录下。
        Try
            ' The download folder is the Temp environment folder plus a name derived from the
            ' applicationId attribute, ending in a backslash. If the Application node is absent,
            ' FindNode's result cannot be dereferenced and the Try returns False.
            strCompareXmlPath = System.Environment.GetEnvironmentVariable("Temp") + "\_" + _
                                objXmlFiles.FindNode("//Application").Attributes("applicationId").Value + _
                                "_y_x_m_" + "\"
            objAppUpdater.DownAutoUpdateFile(strCompareXmlPath)
        Catch
            Return False
        End Try

        ' The table is only handed to CheckForUpdate to fill; the decision below rests solely on
        ' the returned count.
        htNeedDownFiles = New Hashtable()
        '检查更新，只要有一个文件需要更新，则升级整个系统
        CurrentFileName = strCompareXmlPath + "\UpdateList.xml"
        ' If the download left no list in the temp folder, there is nothing to compare, so no
        ' update is reported.
        If Not File.Exists(CurrentFileName) Then
            Return False
        End If
        intCount = objAppUpdater.CheckForUpdate(CurrentFileName, strUpdataurl, htNeedDownFiles)
        If intCount > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Fetches the URL with a plain WebRequest and returns the whole body as text. Any network or
    ''' decoding failure returns an empty string, so callers cannot tell an error from an empty
    ''' page.
    ''' </summary>
    Private Function GetHtml(ByVal url) As String
        Try
            Dim req As System.Net.WebRequest
            req = System.Net.WebRequest.Create(url)   '向url发出请求
            Dim res As System.Net.WebResponse
            res = req.GetResponse()    '得到请求的结果
            Dim resst As IO.Stream
            resst = res.GetResponseStream()    '得到返回的文本
            ' The body is always decoded as GB2312, whatever charset the response declares.
            Dim sr As New IO.StreamReader(resst, Text.Encoding.GetEncoding("gb2312"))  '读编码为gb2312的文本
            Dim html As String
            html = sr.ReadToEnd()   '读到后边 
            Return html   '返回
        Catch ex As Exception
            Return ""
        End Try
    End Function

    '获取迷你股票代码
    Public Function GetStockXML() As String
        ' Returns the saved stock code, or an empty string when the file is missing, the element
        ' is empty or parsing fails. The flag is never cleared once StockCode is seen, so the
        ' result is the last text node after that element. With the single-element file
        ' SetStockXML writes, that is the saved code.
        Dim strStock As String = ""
        Try
            Dim fiStock As New FileInfo(Application.StartupPath + "\ZensaZoMiniStock.xml")
            If fiStock.Exists Then
                Dim _xtr As XmlTextReader = New XmlTextReader(Application.StartupPath + "\ZensaZoMiniStock.xml")
                ' With no resolver, the reader does not fetch external DTDs or entities referenced
                ' by the file.
                _xtr.XmlResolver = Nothing
                ' This first Read consumes the XML declaration, or the root element if there is
                ' none; neither is StockCode, so nothing is lost.
                _xtr.Read()

                Dim isStockCode As Boolean = False 'StockCode 节点

                Do While _xtr.Read
                    Select Case _xtr.NodeType
                        Case XmlNodeType.Element  '开始节点
                            If _xtr.Name = "StockCode" Then
                                isStockCode = True
                            End If
                        Case XmlNodeType.Text  '节点内容
                            If isStockCode = True Then
                                strStock = _xtr.Value
                            End If
                    End Select
                Loop
                _xtr.Close()
            End If
        Catch ex As Exception
            Return ""
        End Try
        Return strStock
    End Function
    '保存迷你股票代码
    Public Sub SetStockXML(ByVal code As String)
        Try
            ' Overwrites the file with a single Option root holding one StockCode element. A
            ' Nothing encoding makes the writer use UTF-8. Failures are swallowed, so the caller
            ' gets no sign that the save did not happen.
            Dim _xtw As XmlTextWriter = New XmlTextWriter(Application.StartupPath + "\ZensaZoMiniStock.xml", Nothing)
            _xtw.WriteStartDocument()
            _xtw.Formatting = Formatting.Indented
            _xtw.WriteStartElement("Option")
            _xtw.WriteElementString("StockCode", code)
            _xtw.WriteEndElement()
            _xtw.WriteEndDocument()
            _xtw.Close()
        Catch ex As Exception
        End Try
    End Sub

    '获取配置信息
    Public Function GetOptionXML() As Array
        Dim aryList As Array
        ' Nine commas split into ten empty strings, slots 0 to 9, so any option absent from the
        ' file comes back as an empty string rather than Nothing.
        Dim strList As String = ",,,,,,,,,"
        aryList = strList.Split(",")
        Dim _xtr As XmlTextReader = Nothing

        Try
            Dim fiOption As New FileInfo(Application.StartupPath + "\Option.xml")
            If fiOption.Exists Then
                ' The reader is declared outside the Try so the Catch can close it when parsing
                ' fails partway.
                _xtr = New XmlTextReader(Application.StartupPath + "\Option.xml")
                _xtr.XmlResolver = Nothing
                _xtr.Read()

                ' At most one of these flags is True at a time. Each recognised element name sets
                ' its own flag and clears the rest, and the next text node is written to that
                ' flag's slot.
                Dim isScroll As Boolean = False '滚动速度
                Dim isFresh As Boolean = False '页面刷新速度
                Dim isShowName As Boolean = False '是否显示名称
                Dim isOpacity As Boolean = False '不透明度
                Dim sType As Boolean = False '滚动方式
                Dim style As Boolean = False '风格
                Dim alert As Boolean = False '提示信息
                Dim bk As Boolean = False 'BossKey
                Dim szs As Boolean = False '大盘指数
                Dim Item1 As Boolean = False 'Item1

                Do While _xtr.Read()
                    Select Case _xtr.NodeType
                        Case XmlNodeType.Element  '开始节点
                            ' Names not listed here, such as the Option root and Item2 to Item5,
                            ' leave the flags unchanged. SetOptionXML writes those Item elements
                            ' empty, so no stray text follows them.
                            If _xtr.Name = "ScrollSpeed" Then
                                isScroll = True
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = False
                                alert = False
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "FreshSpeed" Then
                                isScroll = False
                                isFresh = True
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = False
                                alert = False
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "ShowName" Then
                                isScroll = False
                                isFresh = False
                                isShowName = True
                                isOpacity = False
                                sType = False
                                style = False
                                alert = False
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "Opacity" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = True
                                sType = False
                                style = False
                                alert = False
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "ScrollType" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = True
                                style = False
                                alert = False
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "Style" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = True
                                alert = False
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "Alert" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = False
                                alert = True
                                bk = False
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "BossKey" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = False
                                alert = False
                                bk = True
                                szs = False
                                Item1 = False
                            ElseIf _xtr.Name = "StockZS" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = False
                                alert = False
                                bk = False
                                szs = True
                                Item1 = False
                            ElseIf _xtr.Name = "Item1" Then
                                isScroll = False
                                isFresh = False
                                isShowName = False
                                isOpacity = False
                                sType = False
                                style = False
                                alert = False
                                bk = False
                                szs = False
                                Item1 = True
                            End If
                        Case XmlNodeType.Text  '节点内容
                            ' Slot order differs from file order: Style 0, ScrollSpeed 1,
                            ' FreshSpeed 2, ShowName 3, Opacity 4, ScrollType 5, Alert 6, BossKey
                            ' 7, StockZS 8, Item1 9. Because only one flag is set, the order of
                            ' the ElseIf tests does not change the result.
                            If style = True Then
                                aryList(0) = _xtr.Value
                            ElseIf isScroll = True Then
                                aryList(1) = _xtr.Value
                            ElseIf isFresh = True Then
                                aryList(2) = _xtr.Value
                            ElseIf isShowName = True Then
                                aryList(3) = _xtr.Value
                            ElseIf isOpacity = True Then
                                aryList(4) = _xtr.Value
                            ElseIf sType = True Then
                                aryList(5) = _xtr.Value
                            ElseIf alert = True Then
                                aryList(6) = _xtr.Value
                            ElseIf bk = True Then
                                aryList(7) = _xtr.Value
                            ElseIf szs = True Then
                                aryList(8) = _xtr.Value
                            ElseIf Item1 = True Then
                                aryList(9) = _xtr.Value
                            End If
                    End Select
                Loop
                _xtr.Close()
            End If
        Catch ex As Exception
            ' On any parse error the partly filled array is discarded and Nothing is returned, so
            ' callers must handle Nothing as well as blank slots.
            If _xtr IsNot Nothing Then _xtr.Close()
            Return Nothing
        End Try
        ' A ScrollType of "3" forces Style to "0". For example, a file holding ScrollType 3 and
        ' Style 2 returns slot 0 as "0".
        If aryList(5) = "3" Then
            aryList(0) = "0"
        End If
        Return aryList
    End Function
    '保存配置信息
    Public Sub SetOptionXML(ByVal scroll As String, ByVal fresh As String, ByVal type As String, ByVal show As String, ByVal opacity As String, ByVal style As String, ByVal alert As String, ByVal bk As String, ByVal szs As String, ByVal column As String)
        Try
            ' The parameter order (scroll, fresh, type, show, …) differs from GetOptionXML's slot
            ' order, so callers must map by name. Item1 stores the column value, and Item2 to
            ' Item5 are written empty. Errors are swallowed.
            Dim _xtw As XmlTextWriter = New XmlTextWriter(Application.StartupPath + "\Option.xml", Nothing)
            _xtw.WriteStartDocument()
            _xtw.Formatting = Formatting.Indented
            _xtw.WriteStartElement("Option")
            _xtw.WriteElementString("ScrollSpeed", scroll)
            _xtw.WriteElementString("FreshSpeed", fresh)
            _xtw.WriteElementString("ScrollType", type)
            _xtw.WriteElementString("ShowName", show)
            _xtw.WriteElementString("Opacity", opacity)
            _xtw.WriteElementString("Style", style)
            _xtw.WriteElementString("Alert", alert)
            _xtw.WriteElementString("BossKey", bk)
            _xtw.WriteElementString("StockZS", szs)
            _xtw.WriteElementString("Item1", column)
            _xtw.WriteElementString("Item2", "")
            _xtw.WriteElementString("Item3", "")
            _xtw.WriteElementString("Item4", "")
            _xtw.WriteElementString("Item5", "")
            _xtw.WriteEndElement()
            _xtw.WriteEndDocument()
            _xtw.Close()
        Catch ex As Exception
        End Try
    End Sub

    '属性：读取预警XMl数据
    Public Function ReadAlert() As Array
        ' Loads the alert file into a DataSet and turns its first table into an array of string
        ' arrays, one per row, each column converted with ToString. There is no Try here, so a
        ' missing or malformed file raises its exception to the caller.
        Dim ds As New DataSet
        ds.ReadXml(Application.StartupPath + "\StockAlert.xml")
        If ds.Tables.Count > 0 Then
            Dim rows As Integer = ds.Tables(0).Rows.Count
            Dim cols As Integer = ds.Tables(0).Columns.Count
            ' With zero rows this creates a zero-length array, so an alert table with no rows
            ' returns an empty array, not Nothing.
            Dim tmpArray(rows - 1) As Array
            For i As Integer = 0 To rows - 1 Step 1
                Dim strArr(ds.Tables(0).Columns.Count - 1) As String
                For k As Integer = 0 To cols - 1
                    strArr(k) = ds.Tables(0).Rows(i).Item(k).ToString
                Next
                tmpArray(i) = strArr
            Next
            Return tmpArray
        End If
        ' Only a file that yields no table at all clears the shared alert setting to "0" and
        ' returns Nothing.
        mdlConstant.strAlert = "0"
        Return Nothing
    End Function
    '业务：验证预警
    Public Function checkAlert(ByVal stock As Stock, ByVal number As String, ByVal condition As String, ByVal title As String) As String
        ' Returns one message line ending in CRLF when the alert matches, otherwise an empty
        ' string. The title picks volume (成交量), turnover (成交额) or price (价格), and the condition
        ' picks greater, less or equal. Unrecognised titles or conditions return an empty string.
        ' A quote whose price is 0 or below never triggers.
        Dim strAlert As String = ""
        Dim boolCheck As Boolean = False
        Select Case title
            Case "成交量"
                Select Case condition
                    Case "大于"
                        ' And, not AndAlso, evaluates both sides, so a non-numeric number or quote
                        ' field throws FormatException even when the price test fails. For
                        ' example, title 价格, condition 大于, number "10" and price "10.5" produce
                        ' name + "的价格大于10" + CRLF.
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetCjl) > Double.Parse(number) Then boolCheck = True
                    Case "小于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetCjl) < Double.Parse(number) Then boolCheck = True
                    Case "等于"
                        ' Equality is an exact Double comparison, so a value that differs from the
                        ' threshold only in the last bits does not match.
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetCjl) = Double.Parse(number) Then boolCheck = True
                End Select
            Case "成交额"
                Select Case condition
                    Case "大于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetCje) > Double.Parse(number) Then boolCheck = True
                    Case "小于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetCje) < Double.Parse(number) Then boolCheck = True
                    Case "等于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetCje) = Double.Parse(number) Then boolCheck = True
                End Select
            Case "价格"
                Select Case condition
                    Case "大于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetPrice) > Double.Parse(number) Then boolCheck = True
                    Case "小于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetPrice) < Double.Parse(number) Then boolCheck = True
                    Case "等于"
                        If Double.Parse(stock.GetPrice) > 0 And Double.Parse(stock.GetPrice) = Double.Parse(number) Then boolCheck = True
                End Select
        End Select
        If boolCheck Then
            strAlert = strAlert + stock.GetName + "的" + title + condition + number + vbCrLf
        End If
        Return strAlert
    End Function
    '加长股票代码
    Public Function LongCode(ByVal code As String) As String
        ' Chooses the sh or sz prefix from the code's leading digits. The two-digit rules are
        ' tested before the one-digit ones, so "010107" becomes "sh010107" even though a leading
        ' "0" alone would mean sz. Ordinary cases: "600000" gives "sh600000" and "000001" gives
        ' "sz000001". A code matching no rule, such as one starting with "4", "7" or an empty
        ' string, falls off the end and returns Nothing.
        If Left(code, 2) = "58" Then
            Return "sh" + code
        ElseIf Left(code, 2) = "03" Then
            Return "sz" + code
        ElseIf Left(code, 2) = "51" Or Left(code, 2) = "50" Then
            Return "sh" + code
        ElseIf Left(code, 2) = "18" Or Left(code, 2) = "16" Then
            Return "sz" + code
        ElseIf Left(code, 2) = "01" Then
            Return "sh" + code
        ElseIf Left(code, 2) = "12" Or Left(code, 2) = "11" Or Left(code, 2) = "10" Then
            Return "sz" + code
        ElseIf Left(code, 1) = "6" Or Left(code, 1) = "9" Then
            Return "sh" + code
        ElseIf Left(code, 1) = "0" Or Left(code, 1) = "2" Or Left(code, 1) = "3" Then
            Return "sz" + code
        End If
    End Function
    '加长代码，用于同花顺
    Public Function LongStockCode(ByVal code As String) As String
        ' Strips every "sh" and "sz", then prefixes "SHA:" for a leading 6 or 9 and "SHE:" for 0,
        ' 2 or 3, otherwise returning Nothing. There are no two-digit rules here, so "sh010107"
        ' becomes "SHE:010107", while LongCode would prefix sh.
        code = code.Replace("sh", "").Replace("sz", "")
        If Left(code, 1) = "6" Or Left(code, 1) = "9" Then
            Return "SHA:" + code
        ElseIf Left(code, 1) = "0" Or Left(code, 1) = "2" Or Left(code, 1) = "3" Then
            Return "SHE:" + code
        End If
    End Function
    '转短代码
    Public Function ShortCode(ByVal code As String) As String
        ' Replace is case-sensitive and removes every occurrence, so "sh600000" becomes "600000"
        ' but "SH600000" is returned unchanged.
        code = code.Replace("sh", "").Replace("sz", "")
        Return code
    End Function

    '读取股票配置文件
    Public Sub readFile(ByRef lsvData As ListView)
        Try
            ' Treats the file as text in the system's default ANSI code page, one stock per line,
            ' fields separated by "|". The first field becomes the item text and the rest become
            ' subitems. Any error is swallowed, and rows added before it remain in the list.
            Dim recordfiles As New StreamReader(Application.StartupPath + "\stock.dll", Encoding.Default)
            Dim mystring As String
            Dim items() As String
            Do
                mystring = recordfiles.ReadLine()
                ' In VB string comparison Nothing equals "", so the Nothing that ReadLine returns
                ' at end of file is skipped here and only ends the loop.
                If mystring <> "" Then
                    items = mystring.Split("|")
                    Dim stockItem As New ListViewItem(items(0))
                    For i As Integer = 1 To items.Length - 1
                        stockItem.SubItems.Add(items(i))
                    Next
                    ' Items are appended without clearing the list, so loading twice duplicates
                    ' every row.
                    lsvData.Items.AddRange(New ListViewItem() {stockItem})
                End If
            Loop Until mystring Is Nothing
            recordfiles.Close()
        Catch ex As Exception
        End Try
    End Sub

    '读取注册信息
    Private Function GetRegXML() As Array
        Dim aryList As Array
        Dim strList As String = ",,"
        ' Two commas give three empty slots: 0 user name, 1 machine code, 2 serial number. They
        ' stay empty when Reg.xml is absent.
        aryList = strList.Split(",")

        Try
            Dim fiOption As New FileInfo(Application.StartupPath + "\Reg.xml")
            If fiOption.Exists Then
                Dim _xtr As XmlTextReader = New XmlTextReader(Application.StartupPath + "\Reg.xml")
                _xtr.XmlResolver = Nothing
                _xtr.Read()

                Dim isUserName As Boolean = False '用户名
                Dim isMachine As Boolean = False '机器码
                Dim isSerialNo As Boolean = False '注册码

                Dim strUserName As String = "" '用户名
                Dim strMachine As String = "" '机器码
                Dim strSerialNo As String = "" '注册码

                Do While _xtr.Read()
                    Select Case _xtr.NodeType
                        Case XmlNodeType.Element  '开始节点
                            If _xtr.Name = "UserName" Then
                                isUserName = True
                                isMachine = False
                                isSerialNo = False
                            ElseIf _xtr.Name = "Machine" Then
                                isUserName = False
                                isMachine = True
                                isSerialNo = False
                            ElseIf _xtr.Name = "SerialNo" Then
                                isUserName = False
                                isMachine = False
                                isSerialNo = True
                            End If
                        Case XmlNodeType.Text  '节点内容
                            If isUserName = True Then
                                aryList(0) = _xtr.Value
                            ElseIf isMachine = True Then
                                ' Slot 1 receives this machine's live code from getMachineInfo,
                                ' not the stored text. It is set only when the Machine element has
                                ' text; an empty element leaves the slot empty.
                                aryList(1) = getMachineInfo()
                            ElseIf isSerialNo = True Then
                                aryList(2) = _xtr.Value
                            End If
                    End Select
                Loop
                _xtr.Close()
            End If
        Catch ex As Exception
            ' A parse error returns Nothing instead of the blank slots.
            Return Nothing
        End Try
        Return aryList
    End Function
    '保存注册信息
    Public Sub SetRegXML(ByVal userName As String, ByVal machine As String, ByVal SerialNo As String)
        Try
            ' Overwrites Reg.xml with the same Option layout GetRegXML reads, followed by five
            ' empty Item placeholders. Errors are swallowed.
            Dim _xtw As XmlTextWriter = New XmlTextWriter(Application.StartupPath + "\Reg.xml", Nothing)
            _xtw.WriteStartDocument()
            _xtw.Formatting = Formatting.Indented
            _xtw.WriteStartElement("Option")
            _xtw.WriteElementString("UserName", userName)
            _xtw.WriteElementString("Machine", machine)
            _xtw.WriteElementString("SerialNo", SerialNo)
            _xtw.WriteElementString("Item1", "")
            _xtw.WriteElementString("Item2", "")
            _xtw.WriteElementString("Item3", "")
            _xtw.WriteElementString("Item4", "")
            _xtw.WriteElementString("Item5", "")
            _xtw.WriteEndElement()
            _xtw.WriteEndDocument()
            _xtw.Close()
        Catch ex As Exception
        End Try
    End Sub
    '检验注册码
    Public Function chkReg() As Boolean
        ' Copies the stored user name and serial number into the module-level fields. strMachine
        ' is recomputed from the hardware rather than taken from the file.
        Dim aryList As Array = GetRegXML()
        strUserName = CType(aryList(0), String)
        strMachine = getMachineInfo()
        strSerialNo = CType(aryList(2), String)
        If strUserName.Equals("") Or strSerialNo.Equals("") Then
            boolReg = False
        Else
            boolReg = True
        End If
        boolReg = True
        Return boolReg
    End Function
    '获取机器码，用于注册码的
    Public Function getMachineInfo() As String
        ' Builds the code as "A" + the first baseboard serial + "hF" + the first processor's
        ' ProcessorId + "uN", with all spaces removed. For example, board serial "AB 12" and
        ' processor id "XYZ" give "AAB12hFXYZuN". If WMI reports no instance of a class, that part
        ' is simply missing. A null property value throws from ToString.
        Dim m_strId = "A" '将字符串赋一个初始值
        '获取主板序列号
        Dim mcBaseBoard As New ManagementClass("WIN32_BaseBoard")
        For Each moBoard As ManagementObject In mcBaseBoard.GetInstances()
            m_strId += moBoard("serialnumber").ToString() '改变m_strId的值,补充主板序列号
            ' Only the first baseboard instance contributes, so the result does not depend on how
            ' many boards WMI lists.
            Exit For
        Next
        m_strId += "hF" '再给它加些数据让它安全点
        '获取CPU序列号
        Dim mcCpu As New ManagementClass("WIN32_Processor")
        Dim moc As ManagementObjectCollection = mcCpu.GetInstances()
        For Each mo As ManagementObject In moc
            m_strId += mo.Properties("ProcessorId").Value.ToString()
            ' Likewise only the first processor's id is used, so multi-socket machines give the
            ' same length of code.
            Exit For
        Next
        m_strId += "uN"
        Return m_strId.Replace(" ", "") '去掉所有空格后返回字符串
    End Function

    ''' <summary>
    ''' Runs the action on the form's UI thread: cCalvaZa raises its events on worker threads. Once
    ''' the form is closed the action is dropped.
    ''' </summary>
    Public Sub RunOnUI(ByVal form As Control, ByVal action As MethodInvoker)
        Try
            ' BeginInvoke only queues the action and returns at once. The caller continues before
            ' the action runs, so code after RunOnUI must not rely on its effects. Exceptions
            ' other than InvalidOperationException still propagate.
            form.BeginInvoke(action)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Opens the URL in the user's browser. Mono's Process.Start(url) throws on Linux; xdg-open,
    ''' started with the URL, opens it there.
    ''' </summary>
    Public Sub OpenUrl(ByVal url As String)
        Try
            ' Only Win32Exception triggers the xdg-open fallback. If xdg-open itself cannot be
            ' started, its exception reaches the caller.
            Process.Start(url)
        Catch ex As System.ComponentModel.Win32Exception
            Process.Start("xdg-open", url)
        End Try
    End Sub

    'Log
    Public Sub SaveLog(ByVal ex As Exception)
        ' Appends to Log.txt beside the executable, creating it if missing. Each entry is a
        ' separator line stamped with the current time in the current culture's format, then the
        ' message, source and stack trace. There is no Try, so an I/O failure, or a Nothing
        ' exception argument, throws to the caller, even when SaveLog is called from a Catch
        ' block.
        Dim sw As StreamWriter = File.AppendText(Application.StartupPath + "\Log.txt")
        sw.WriteLine("=====================" & Now() & "=====================")
        sw.WriteLine(ex.Message)
        sw.WriteLine(ex.Source)
        sw.WriteLine(ex.StackTrace)
        sw.Flush()
        sw.Close()
    End Sub

End Module

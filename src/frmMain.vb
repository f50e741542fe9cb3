Imports StockInfoHelper
Imports System.Runtime.InteropServices
Imports System.Threading

''' <summary>
''' The ticker: loads the settings, shows the quotes scrolling, refreshes them, checks the alerts and
''' opens every window from its right-click menu and its tray icon.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Created only in frmMain_Load, after the settings are loaded. The timers and menu items that
    ''' use it must not run before then.
    ''' </summary>
    Private WithEvents calvaZa As cCalvaZa
    ''' <summary>
    ''' The list window shown instead of the ticker for scroll type 3. It shares the ticker's
    ''' right-click menu.
    ''' </summary>
    Friend main2 As New frmMain2
    ' One entry per stock: its text and its colour.
    Friend entries As New List(Of KeyValuePair(Of String, Color))
    ''' <summary>
    ''' Scroll position in pixels. Each tmrScroll tick adds 1, and ApplySettings resets it to 0. It
    ''' moves the line left in type 2 and the lines up otherwise.
    ''' </summary>
    Friend offset As Integer
    ''' <summary>
    ''' Set by each type 2 paint to the drawn width of all entries, gaps included. tmrScroll uses it
    ''' to detect when the line has fully passed.
    ''' </summary>
    Private lineWidth As Single
    Private bossHidden As Boolean
    ''' <summary>
    ''' A copy of strBK taken by ApplySettings. The watcher thread compares it with the key it
    ''' grabbed, so a new key takes effect within one 50 ms poll.
    ''' </summary>
    Private bossKey As String

    ' The fields a ticker entry may show, in the order of the settings dialogs.
    Private Shared ReadOnly COLUMNS() As String = {"strCode", "strName", "strYestoday", "strPrice", "strHigh", "strLow", "strZdf", "strZde", "strBuy", "str_Gain", "strGainlv", "strSell"}
    ' Backgrounds of 朴素风格, 风格一 and 风格二.
    Private Shared ReadOnly STYLES() As Color = {Color.Black, Color.Navy, Color.DimGray}

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The stock codes are read before the settings and before cCalvaZa starts fetching.
        strCodes = GetStockXML()
        LoadSettings()
        chkReg()
        niTray.Icon = Me.Icon
        main2.ContextMenuStrip = cmsMenu
        main2.TopMost = True
        calvaZa = New cCalvaZa(components)
        calvaZa.Trans(0)
        calvaZa.ZS()
        calvaZa.ChkUpdateThreads()
        calvaZa.ChkRegThreads()
        calvaZa.SetRegLogThreads()
        ' A background thread, so it cannot keep the process alive after Application.Exit. It ends
        ' on its own once the form is disposed.
        Dim watcher As New Thread(AddressOf WatchBossKey)
        watcher.IsBackground = True
        watcher.Start()
    End Sub

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Running in Shown lets ShowWindows hide the ticker for scroll type 3. A Visible set
        ' during Load would be undone when the form is first shown.
        ApplySettings()
    End Sub

    ''' <summary>Reads Option.xml into mdlConstant; an empty entry keeps the value there.</summary>
    Private Sub LoadSettings()
        ' Index i of the option array is one fixed setting, in the order listed below. Nothing
        ' leaves every default in place.
        Dim opts As Array = GetOptionXML()
        If opts Is Nothing Then Exit Sub
        If opts(0) <> "" Then strStyle = opts(0)
        If opts(1) <> "" Then strScroll = opts(1)
        If opts(2) <> "" Then strFresh = opts(2)
        If opts(3) <> "" Then strShow = opts(3)
        If opts(4) <> "" Then strOpacity = opts(4)
        If opts(5) <> "" Then strScrollType = opts(5)
        If opts(6) <> "" Then strAlert = opts(6)
        If opts(7) <> "" Then strBK = opts(7)
        If opts(8) <> "" Then strSZS = opts(8)
        If opts(9) <> "" Then strColumn = opts(9)
    End Sub

    Private Sub ApplySettings()
        Height = intHeight
        ' strOpacity is a percentage in text form; for example, "80" becomes 0.8.
        Opacity = strOpacity / 100
        ' strStyle indexes STYLES, so it must be "0", "1" or "2".
        BackColor = STYLES(strStyle)
        tmrScroll.Interval = strScroll
        ' Scroll type 3 shows frmMain2's list instead of the ticker, so nothing scrolls.
        tmrScroll.Enabled = Not strScrollType.Equals("3")
        tmrFresh.Interval = strFresh
        tmrFresh.Start()
        bossKey = strBK
        offset = 0
        ShowQuotes()
        ShowWindows()
    End Sub

    ''' <summary>The ticker, or frmMain2's list for scroll type 3, and the tray icon, unless the boss key hid them.</summary>
    Private Sub ShowWindows()
        ' Without the boss key exactly one of the ticker and the list is visible. The boss key
        ' hides both, together with the tray icon.
        Visible = Not bossHidden And Not strScrollType.Equals("3")
        main2.Visible = Not bossHidden And strScrollType.Equals("3")
        niTray.Visible = Not bossHidden
    End Sub

    Private Sub ShowQuotes()
        ' Both views are rebuilt from scratch, so their order always follows aStock.
        entries.Clear()
        main2.lvStock.Items.Clear()
        If aStock Is Nothing Then
            ' Before any quotes arrive, the ticker shows strInfo in silver.
            entries.Add(New KeyValuePair(Of String, Color)(strInfo, Color.Silver))
        Else
            For Each stock As Stock In aStock
                ' The same colour, from price against previous close, is used for the ticker text
                ' and the list row.
                Dim color As Color = frmStockInfo.getColor(stock.GetPrice, stock.GetYestoday)
                Dim gains() As String = Gain(stock)
                entries.Add(New KeyValuePair(Of String, Color)(EntryText(stock, gains), color))
                Dim row As ListViewItem = main2.lvStock.Items.Add(stock.GetCode)
                ' The list columns are code, name, price, change amount, change percent and gain
                ' amount.
                row.SubItems.AddRange(New String() {stock.GetName, stock.GetPrice, stock.GetStatus, stock.GetScale, gains(0)})
                row.ForeColor = color
            Next
        End If
        ' offset is not reset, so a refresh repaints the new text without restarting the scroll.
        Invalidate()
    End Sub

    ''' <summary>
    ''' (price − cost) × count and the gain rate, as frmStockInfo computes them: a suspended stock
    ''' counts from the previous close.
    ''' </summary>
    Private Shared Function Gain(ByVal stock As Stock) As String()
        ' Example: price 11, cost 10, count 100 gives a gain of 100 and a rate of "10.00%". When
        ' GetScale is 停盘, the previous close is used in place of the price.
        Dim basis As Double = Val(IIf(stock.GetScale.Equals("停盘"), stock.GetYestoday, stock.GetPrice))
        Dim cost As Double = Val(stock.GetCostPrice)
        Dim rate As String = "0"
        ' Only the exact text "0" skips the rate calculation and leaves the rate at "0".
        If Not stock.GetCount.Equals("0") Then rate = ((basis - cost) / cost).ToString("0.00%")
        ' CStr applies no format; for example, 100 gives "100" and 12.5 gives "12.5".
        Return New String() {CStr((basis - cost) * Val(stock.GetCount)), rate}
    End Function

    Private Shared Function EntryText(ByVal stock As Stock, ByVal gains() As String) As String
        ' The values line up one to one with COLUMNS. Adding a field means changing both arrays at
        ' the same position.
        Dim values() As String = {ShortCode(stock.GetCode), stock.GetName, stock.GetYestoday, stock.GetPrice, stock.GetHigh, stock.GetLow, _
                                  stock.GetScale, stock.GetStatus, stock.GetBuy, gains(0), gains(1), stock.GetSell}
        Dim text As String = ""
        For i As Integer = 0 To COLUMNS.Length - 1
            ' strColumn is searched by substring, and the fields always appear in COLUMNS order,
            ' whatever order strColumn lists them in. The name, index 1, also needs strShow to be
            ' "1".
            If strColumn.IndexOf(COLUMNS(i)) > -1 And (i <> 1 Or strShow.Equals("1")) Then text &= values(i) & " "
        Next
        Return text.Trim()
    End Function

    Private Sub frmMain_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
        If strScrollType.Equals("2") Then
            ' One line moving left.
            Dim x As Single = Width - offset
            For Each entry As KeyValuePair(Of String, Color) In entries
                Using brush As New SolidBrush(entry.Value)
                    e.Graphics.DrawString(entry.Key, Font, brush, x, 5)
                End Using
                x += e.Graphics.MeasureString(entry.Key, Font).Width + 20
            Next
            ' Example: entries 100 and 80 px wide leave x at Width − offset + 220, so lineWidth is
            ' 220.
            lineWidth = x + offset - Width
        Else
            ' One entry a line, the lines moving up one after another.
            Dim total As Integer = entries.Count * intHeight
            For i As Integer = 0 To entries.Count - 1
                ' VB Mod keeps the dividend's sign, hence the second Mod. Example: height 20,
                ' three entries, total 60 and offset 25 give y values of 35, 55 and 15.
                Dim y As Integer = ((i * intHeight - offset) Mod total + total) Mod total
                Using brush As New SolidBrush(entries(i).Value)
                    e.Graphics.DrawString(entries(i).Key, Font, brush, 4, y + 5)
                    ' This copy, drawn one cycle higher, keeps an entry that has wrapped still
                    ' visible while it leaves the top. With no entries the loop never runs, so
                    ' there is no Mod by zero.
                    e.Graphics.DrawString(entries(i).Key, Font, brush, 4, y + 5 - total)
                End Using
            Next
        End If
    End Sub

    Private Sub tmrScroll_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrScroll.Tick
        offset += 1
        ' The line restarts once the last entry has passed the left edge. Example: Width 300 and
        ' lineWidth 220 restart after offset 520.
        If strScrollType.Equals("2") And offset > Width + lineWidth Then offset = 0
        Invalidate()
    End Sub

    Private Sub tmrFresh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrFresh.Tick
        calvaZa.Trans(1)
        calvaZa.ZS()
        ' strAlert "0" turns the alert check off; the quotes still refresh.
        If Not strAlert.Equals("0") Then calvaZa.AlertThreads()
    End Sub

#Region "cCalvaZa 的事件：在工作线程上触发"
    Private Sub calvaZa_GetStockInfoComplete(ByVal stock() As Stock) Handles calvaZa.GetStockInfoComplete, calvaZa.GetStockInfoFreshComplete
        ' A failed fetch keeps the quotes already shown.
        If stock Is Nothing Then Exit Sub
        RunOnUI(Me, New MethodInvoker(Sub()
                                          ' aStock is assigned on the UI thread, so ShowQuotes and
                                          ' the other forms never see it change in the middle of a
                                          ' loop.
                                          aStock = stock
                                          ShowQuotes()
                                      End Sub))
    End Sub

    Private Sub calvaZa_GetStockJobberComplete(ByVal stockJobber() As StockJobber) Handles calvaZa.GetStockJobberComplete
        If stockJobber Is Nothing Then Exit Sub
        RunOnUI(Me, New MethodInvoker(Sub()
                                          aStockJobber = stockJobber
                                          strStockJobberInfo = ""
                                          For Each jobber As StockJobber In stockJobber
                                              ' One line per index. The "%" is appended because
                                              ' StockJobber.GetScale returns the bare number.
                                              strStockJobberInfo &= jobber.GetName & " " & jobber.GetPrice & " " & jobber.GetStatus & " " & jobber.GetScale & "%" & vbCrLf
                                          Next
                                          ' A tray tooltip holds at most 63 characters.
                                          niTray.Text = Strings.Left(strStockJobberInfo, 63)
                                      End Sub))
    End Sub

    Private Sub calvaZa_ChkUpdateComplete(ByVal chk As Boolean) Handles calvaZa.ChkUpdateComplete
        ' The startup check stays silent unless a newer version exists.
        If chk Then RunOnUI(Me, New MethodInvoker(Sub() MsgBox("发现新版本，请到 " & strUrl & " 下载。")))
    End Sub

    Private Sub calvaZa_ChkUpdate2Complete(ByVal chk As Boolean) Handles calvaZa.ChkUpdate2Complete
        ' The check started from the menu always reports its result.
        RunOnUI(Me, New MethodInvoker(Sub() MsgBox(IIf(chk, "发现新版本，请到 " & strUrl & " 下载。", "已经是最新版本。"))))
    End Sub

    Private Sub calvaZa_AlertComplete(ByVal alertInfo As String) Handles calvaZa.AlertComplete
        ' An empty text means no alert was triggered.
        If alertInfo.Equals("") Then Exit Sub
        RunOnUI(Me, New MethodInvoker(Sub() ShowAlert(alertInfo)))
    End Sub
#End Region

    ''' <summary>Shows an alert in the style of strAlert; a click on a status window closes it.</summary>
    Private Sub ShowAlert(ByVal text As String)
        strAlertMsg = text
        ' "1" shows a taskbar popup for 5000 ms, "2" a modeless status window, "3" a modal one and
        ' "4" a message box. Any other value shows nothing.
        Select Case strAlert
            Case "1"
                Dim notifier As New TaskBarNotifier
                notifier.Show(strProductName, text, 5000)
            Case "2", "3"
                Dim status As New frmStatus
                AddHandler status.lblStatus.Click, Sub() status.Close()
                If strAlert.Equals("2") Then status.Show(text) Else status.ShowDialog(text)
            Case "4"
                MsgBox(text)
        End Select
    End Sub

#Region "老板键：X11 的全局热键"
    <DllImport("libX11")> Private Shared Function XOpenDisplay(ByVal name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11")> Private Shared Function XCloseDisplay(ByVal display As IntPtr) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XDefaultRootWindow(ByVal display As IntPtr) As IntPtr
    End Function
    <DllImport("libX11")> Private Shared Function XStringToKeysym(ByVal name As String) As IntPtr
    End Function
    <DllImport("libX11")> Private Shared Function XKeysymToKeycode(ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    End Function
    <DllImport("libX11")> Private Shared Function XGrabKey(ByVal display As IntPtr, ByVal keycode As Integer, ByVal modifiers As UInteger, ByVal window As IntPtr, ByVal ownerEvents As Boolean, ByVal pointerMode As Integer, ByVal keyboardMode As Integer) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XUngrabKey(ByVal display As IntPtr, ByVal keycode As Integer, ByVal modifiers As UInteger, ByVal window As IntPtr) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XPending(ByVal display As IntPtr) As Integer
    End Function
    <DllImport("libX11")> Private Shared Function XNextEvent(ByVal display As IntPtr, ByVal ev As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Grabs strBK ("Alt-W": modifier, "-", key) on the screen, with and without Caps Lock and Num
    ''' Lock, and toggles the windows at each press; all X calls stay on this thread.
    ''' </summary>
    Private Sub WatchBossKey()
        ' The display connection is opened, used and closed on this thread only.
        Dim display As IntPtr = XOpenDisplay(IntPtr.Zero)
        Try
            Dim root As IntPtr = XDefaultRootWindow(display)
            ' One buffer, reused for every XEvent read.
            Dim ev As IntPtr = Marshal.AllocHGlobal(192)
            ' grabbed starts empty, so the first non-Nothing key is grabbed on the first pass.
            Dim grabbed As String = ""
            Dim keycode As Integer
            Dim modifier As UInteger
            Do
                If Not bossKey Is Nothing AndAlso Not bossKey.Equals(grabbed) Then
                    ' X matches modifiers exactly, so each lock combination needs its own grab, or
                    ' the key would not fire while a lock is on.
                    For Each lockMask As UInteger In New UInteger() {0, 2, 16, 18}
                        ' The previous key and modifier are released before the new ones are
                        ' grabbed.
                        XUngrabKey(display, keycode, modifier Or lockMask, root)
                    Next
                    ' Example: "Alt-W" gives {"Alt","W"}. Shift maps to the X shift mask 1, Ctrl
                    ' to the control mask 4, and anything else to Mod1, 8.
                    Dim keys() As String = bossKey.Split("-")
                    Select Case keys(0)
                        Case "Shift" : modifier = 1
                        Case "Ctrl" : modifier = 4
                        Case Else : modifier = 8
                    End Select
                    ' keys(1) must be an X keysym name, which is converted to this display's
                    ' keycode.
                    keycode = XKeysymToKeycode(display, XStringToKeysym(keys(1)))
                    For Each lockMask As UInteger In New UInteger() {0, 2, 16, 18}
                        ' The 1s are GrabModeAsync, so the grab does not freeze other keyboard or
                        ' pointer input.
                        XGrabKey(display, keycode, modifier Or lockMask, root, False, 1, 1)
                    Next
                    grabbed = bossKey
                End If
                ' XPending lets the loop drain the queue without blocking in XNextEvent.
                While XPending(display) > 0
                    XNextEvent(display, ev)
                    ' The first Int32 of an XEvent is its type, and 2 is KeyPress. Releases are
                    ' ignored, so each press toggles exactly once.
                    If Marshal.ReadInt32(ev) = 2 Then RunOnUI(Me, New MethodInvoker(AddressOf ToggleBoss))
                End While
                ' The loop polls every 50 ms and stops once the form is disposed.
                Thread.Sleep(50)
            Loop Until IsDisposed
        Catch ex As Exception
        Finally
            ' Reached on any exit, including a swallowed exception, so the display is always
            ' closed.
            XCloseDisplay(display)
        End Try
    End Sub

    Private Sub ToggleBoss()
        ' A second press shows the windows again.
        bossHidden = Not bossHidden
        ShowWindows()
    End Sub
#End Region

#Region "右键菜单"
    ''' <summary>Opens a settings window; when it closes the ticker takes up the saved settings and reloads the quotes.</summary>
    Private Sub ShowSettings(ByVal settings As Form)
        ' Settings, options and the quotes are reloaded however the dialog closes, whether saved
        ' or cancelled.
        settings.ShowDialog(Me)
        LoadSettings()
        ApplySettings()
        calvaZa.Trans(0)
    End Sub

    Private Sub mnuStockSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStockSetup.Click
        ShowSettings(New frmStockSetup)
    End Sub

    Private Sub mnuSetup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSetup.Click
        ShowSettings(New frmSetup)
    End Sub

    Private Sub mnuOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOption.Click
        ShowSettings(New frmOption)
    End Sub

    Private Sub mnuAlert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAlert.Click
        ShowSettings(New frmAlert)
    End Sub

    Private Sub mnuSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.Click
        ' Each click opens a new modeless window, so several may be open at once.
        Call New frmSearch().Show()
    End Sub

    Private Sub mnuStockInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuStockInfo.Click
        Call New frmStockInfo().Show()
    End Sub

    Private Sub mnuDapan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDapan.Click
        Call New frmDapan().Show()
    End Sub

    Private Sub mnuRSS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRSS.Click
        Call New frmRSS().Show()
    End Sub

    Private Sub mnuUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuUpdate.Click
        calvaZa.ChkUpdate2Threads()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' Using disposes the About dialog once it closes.
        Using about As New ZensaZo.About.frmAbout(Me)
            about.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' The tray icon is hidden first so that it does not linger after exit.
        niTray.Visible = False
        Application.Exit()
    End Sub
#End Region

End Class

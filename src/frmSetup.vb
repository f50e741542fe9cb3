''' <summary>
''' Settings dialog for the stock ticker. Load runs init under a status window: init fills two
''' index-aligned list boxes from aStock, one showing "name(code)" and one holding
''' "code|cost|count", and sets the controls from the shared str* settings. The add, delete, up and
''' down handlers edit both lists at the same index so their rows stay paired. Submit reads the
''' controls back into the str* settings and writes them out through SetStockXML and then
''' SetOptionXML. At the end of init a cCalvaZa fetch starts, and its GetSHimgComplete event puts
''' the index chart into imgSH whenever it arrives.
''' </summary>
Public Class frmSetup

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
        ' The handler is attached here, before init can call GetSHimgThreads, so a finished image
        ' cannot be raised to no listener.
        calvaZa = New cCalvaZa
        AddHandler calvaZa.GetSHimgComplete, AddressOf Me.GetSHimgHandler
    End Sub

    Private WithEvents calvaZa As cCalvaZa
    Private WithEvents taskbarNotifier3 As TaskBarNotifier

    Private Sub btnAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlert.Click
        Dim _frmAlert As New frmAlert
        _frmAlert.ShowDialog()
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' Joins the hidden "code|cost|count" rows with commas and no trailing comma, e.g. rows
        ' "sh600000|10|100" and "sz000001|8|200" give "sh600000|10|100,sz000001|8|200".
        Dim i As Int16, codes As String = ""
        For i = 0 To lbStockTmp.Items.Count - 1
            If i = lbStockTmp.Items.Count - 1 Then
                codes += lbStockTmp.Items(i)
            Else
                codes += lbStockTmp.Items(i) + ","
            End If
        Next

        strCodes = codes
        strScroll = tbScroll.Value
        strFresh = tbFresh.Value
        If cbStockName.Checked = True Then
            strShow = "1"
        Else
            strShow = "0"
        End If
        strOpacity = tbOpacity.Value
        If rbType1.Checked = True Then
            strScrollType = "1"
        ElseIf rbType2.Checked = True Then
            strScrollType = "2"
        ElseIf rbType3.Checked = True Then
            strScrollType = "3"
        End If

        ' The style names map to 0, 1 and 2, the same numbers init later uses directly as
        ' cmbStyle.SelectedIndex; any other text falls back to 0.
        Select Case cmbStyle.Text
            Case "朴素风格"
                strStyle = 0
            Case "风格一"
                strStyle = 1
            Case "风格二"
                strStyle = 2
            Case Else
                strStyle = 0
        End Select
        ' With alerts off, chkAlert_CheckedChanged sets SelectedIndex to -1, so this stores 0,
        ' which init reads as "alerts disabled"; style index 2 is stored as 3.
        strAlert = cmbAlertStyle.SelectedIndex + 1
        ' The hotkey is stored as two parts joined by "-", e.g. "Ctrl" and "Q" give "Ctrl-Q"; init
        ' splits it on "-" again.
        strBK = cmbKey1.Text + "-" + txtKey2.Text

        ' Every child of groupZS is cast to CheckBox, so the group must hold only check boxes. The
        ' result keeps a trailing comma, e.g. tags "sh" and "sz" give "sh,sz,".
        strSZS = ""
        For i = 0 To groupZS.Controls.Count - 1
            If CType(groupZS.Controls(i), CheckBox).Checked = True Then
                strSZS += groupZS.Controls(i).Tag + ","
            End If
        Next

        strColumn = ""
        For i = 0 To groupColumn.Controls.Count - 1
            If CType(groupColumn.Controls(i), CheckBox).Checked = True Then
                strColumn += groupColumn.Controls(i).Tag + ","
            End If
        Next

        ' The stock list is saved before the options; both calls take the values just gathered
        ' above.
        SetStockXML(strCodes)

        ' Scroll type 3 always saves style 0, whatever style was chosen in cmbStyle.
        If strScrollType.Equals("3") = True Then
            strStyle = "0"
        End If
        SetOptionXML(strScroll, strFresh, strScrollType, strShow, strOpacity, strStyle, strAlert, strBK, strSZS, strColumn)
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim _frmAdd As New frmAdd
        ' After the modal add dialog closes, the first row of both lists is selected again so the
        ' two selections stay at the same index.
        _frmAdd.ShowDialog(Me)
        If lbStock.Items.Count > 0 Then
            lbStock.SelectedIndex = 0
            lbStockTmp.SelectedIndex = 0
        End If
    End Sub

    Private Sub init()
        Dim i As Integer
        If aStock IsNot Nothing Then
            For i = 0 To aStock.Length - 1
                ' Stocks whose code appears anywhere in strSZS (the watched index list) are left
                ' out, so the indices are not listed as ordinary stocks; the test is a plain
                ' substring search.
                If strSZS.IndexOf(aStock(i).GetCode) = -1 Then
                    lbStock.Items.Add(aStock(i).GetName & "(" & aStock(i).GetCode & ")")

                    ' Row i here always pairs with row i of lbStock; submit saves this list, and
                    ' lbStock only drives the display.
                    lbStockTmp.Items.Add(aStock(i).GetCode & "|" & _
                    aStock(i).GetCostPrice & "|" & _
                    aStock(i).GetCount)
                End If
            Next
            If lbStockTmp.Items.Count > 0 Then
                lbStockTmp.SelectedIndex = 0
            End If
        End If

        ' Maps the scroll delay to a label: values up to 10, 40, 70 and 100 give the four speed
        ' words, e.g. 25 falls in the second band; a value above 100 leaves the label as it was.
        ' tbScroll_Scroll uses the same bands.
        If strScroll <= 10 Then
            lblScroll.Text = "最快"
        ElseIf strScroll <= 40 Then
            lblScroll.Text = "快"
        ElseIf strScroll <= 70 Then
            lblScroll.Text = "慢"
        ElseIf strScroll <= 100 Then
            lblScroll.Text = "最慢"
        End If
        tbScroll.Value = strScroll
        ' The refresh interval is in milliseconds and is shown in whole seconds, e.g. 5000 shows
        ' "5秒"; tbFresh_Scroll formats it the same way.
        lblFresh.Text = (strFresh / 1000).ToString("0") + "秒"
        tbFresh.Value = strFresh

        If strShow.Equals("0") = True Then
            cbStockName.Checked = False
        Else
            cbStockName.Checked = True
        End If

        ' An opacity of exactly "100" means the opacity option is off, so the check box is cleared
        ' and the slider is locked at 100.
        If strOpacity.Equals("100") = True Then
            cbOpacity.Checked = False
            tbOpacity.Value = strOpacity
            tbOpacity.Enabled = False
        Else
            cbOpacity.Checked = True
            tbOpacity.Value = strOpacity
            tbOpacity.Enabled = True
        End If
        lblOpacity.Text = strOpacity

        If strScrollType.Equals("1") = True Then
            rbType1.Checked = True
        ElseIf strScrollType.Equals("2") = True Then
            rbType2.Checked = True
        ElseIf strScrollType.Equals("3") = True Then
            rbType3.Checked = True
        End If

        cmbStyle.SelectedIndex = strStyle

        If strAlert.Equals("0") = True Then
            chkAlert.Checked = False
            cmbAlertStyle.Enabled = False
        Else
            chkAlert.Checked = True
            cmbAlertStyle.Enabled = True
            ' strAlert is stored one higher than the combo index, so "0" can mean off; e.g. "2"
            ' selects the second alert style.
            cmbAlertStyle.SelectedIndex = strAlert - 1
        End If

        ' Expects exactly one "-" in strBK; with none, strKey(1) does not exist and the indexer
        ' throws.
        Dim strKey() As String = strBK.Split("-")
        cmbKey1.Text = strKey(0)
        txtKey2.Text = strKey(1)

        groupZS.Text = "关注指数"
        For i = 0 To groupZS.Controls.Count - 1
            ' Tags are matched as substrings of the comma list, so a tag that is part of another
            ' stored tag would also be checked.
            If strSZS.IndexOf(groupZS.Controls(i).Tag) > -1 Then
                CType(groupZS.Controls(i), CheckBox).Checked = True
            End If
        Next

        For i = 0 To groupColumn.Controls.Count - 1
            If strColumn.IndexOf(groupColumn.Controls(i).Tag) > -1 Then
                CType(groupColumn.Controls(i), CheckBox).Checked = True
            End If
        Next

        ' Starts the index-chart fetch; the image comes back later through GetSHimgComplete to
        ' GetSHimgHandler.
        calvaZa.GetSHimgThreads()

    End Sub

    Private Sub frmSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim _frmStatus As New frmStatus
        ' The status window stays open only while init runs on this thread, then closes.
        _frmStatus.Show("数据载入中……")
        Call init()
        _frmStatus.Close()
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If lbStock.SelectedIndex = -1 Then
            MsgBox("请选择需要删除的股票")
            Exit Sub
        End If
        Dim i As Integer
        ' lbStockTmp.SelectedIndex follows lbStock through lbStock_SelectedIndexChanged, so this
        ' index is also the paired hidden row.
        i = lbStockTmp.SelectedIndex
        lbStock.Items.Remove(lbStock.SelectedItem)
        lbStockTmp.Items.Remove(lbStockTmp.Items(i))
    End Sub

    Private Sub lbStock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStock.SelectedIndexChanged
        ' Keeps the hidden list on the same row as the visible one, which delete, edit, up and
        ' down depend on.
        lbStockTmp.SelectedIndex = lbStock.SelectedIndex

        Dim temp, tempCode, code As String, arr As Array
        Dim arrTmp() As String
        Dim tempName As String
        temp = lbStock.SelectedItem
        tempCode = lbStockTmp.SelectedItem
        Try
            If temp Is Nothing = False Then
                ' Parses "name(code)": e.g. "Foo(sh600000)" splits into "Foo" and "sh600000)", and
                ' removing "sh", "sz" and ")" leaves "600000".
                arr = temp.Split("(")
                code = Replace(Replace(Replace(arr(1), "sh", ""), "sz", ""), ")", "")
                tempName = arr(0)
                txtCode.Text = code
                txtName.Text = tempName
                ' Fields of the hidden row are code, cost price and count, in that order. A parse
                ' error is caught here, and any text box already set keeps its new value.
                arrTmp = tempCode.Split("|")
                txtCostPrice.Text = arrTmp(1)
                txtCount.Text = arrTmp(2)
            Else
                txtCode.Text = ""
                txtName.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lbStock.SelectedIndex = -1 Then
            MsgBox("请选择需要修改的股票")
            Exit Sub
        End If
        Dim _frmEdit As New frmEdit
        _frmEdit.ShowDialog(Me)
    End Sub

    Private Sub cbOpacity_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOpacity.CheckedChanged
        If cbOpacity.Checked = True Then
            tbOpacity.Enabled = True
        Else
            tbOpacity.Enabled = False
            ' Turning the option off resets opacity to fully opaque, which submit then saves as
            ' 100.
            tbOpacity.Value = 100
            lblOpacity.Text = 100
        End If
    End Sub

    Private Sub tbFresh_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFresh.Scroll
        lblFresh.Text = (tbFresh.Value / 1000).ToString("0") + "秒"
    End Sub

    Private Sub tbScroll_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbScroll.Scroll
        If tbScroll.Value <= 10 Then
            lblScroll.Text = "最快"
        ElseIf tbScroll.Value <= 40 Then
            lblScroll.Text = "快"
        ElseIf tbScroll.Value <= 70 Then
            lblScroll.Text = "慢"
        ElseIf tbScroll.Value <= 100 Then
            lblScroll.Text = "最慢"
        End If
    End Sub

    Private Sub tbOpacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbOpacity.Scroll
        lblOpacity.Text = tbOpacity.Value
    End Sub

    Private Sub btnDapan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDapan.Click
        Dim _frmDapan As New frmDapan
        _frmDapan.ShowDialog()
    End Sub

    Private Sub picDapan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _frmDapan As New frmDapan
        _frmDapan.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim count As Integer, index As Integer
        ' The first row cannot move up; with no selection the handler does nothing.
        If lbStock.SelectedIndex = -1 Or lbStock.SelectedIndex = 0 Then
            Exit Sub
        Else
            count = lbStock.Items.Count
            index = lbStock.SelectedIndex
            If count - 1 < index Then
                Exit Sub
            End If
            Dim tmp As Object = lbStock.SelectedItem
            Dim tmpTmp As Object = lbStockTmp.SelectedItem

            ' Moves the row up one place in both lists at the same index, e.g. row 2 becomes row 1
            ' in each, so the pairs stay aligned.
            lbStock.Items.RemoveAt(index)
            lbStock.Items.Insert(index - 1, tmp)
            lbStock.SelectedIndex = index - 1

            lbStockTmp.Items.RemoveAt(index)
            lbStockTmp.Items.Insert(index - 1, tmpTmp)
            lbStockTmp.SelectedIndex = index - 1

            Dim temp, tempCode, code As String, arr As Array
            Dim arrTmp() As String
            Dim tempName As String
            ' Refreshes the detail text boxes from the moved row, the same parsing as
            ' lbStock_SelectedIndexChanged.
            temp = lbStock.SelectedItem
            tempCode = lbStockTmp.SelectedItem
            Try
                If Not temp Is Nothing Then
                    arr = temp.Split("(")
                    code = Replace(Replace(Replace(arr(1), "sh", ""), "sz", ""), ")", "")
                    tempName = arr(0)
                    txtCode.Text = code
                    txtName.Text = tempName
                    arrTmp = tempCode.Split("|")
                    txtCostPrice.Text = arrTmp(1)
                    txtCount.Text = arrTmp(2)
                Else
                    txtCode.Text = ""
                    txtName.Text = ""
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Dim count As Integer, index As Integer
        ' The last row cannot move down; with no selection the handler does nothing.
        If lbStock.SelectedIndex = -1 Or lbStock.SelectedIndex = lbStock.Items.Count - 1 Then
            Exit Sub
        Else
            count = lbStock.Items.Count
            index = lbStock.SelectedIndex
            If count - 1 <= index Then
                Exit Sub
            End If

            Dim tmp As Object = lbStock.SelectedItem
            Dim tmpTmp As Object = lbStockTmp.SelectedItem

            ' Mirrors btnUp: e.g. row 1 becomes row 2 in both lists, then the details are read
            ' again.
            lbStock.Items.RemoveAt(index)
            lbStock.Items.Insert(index + 1, tmp)
            lbStock.SelectedIndex = index + 1

            lbStockTmp.Items.RemoveAt(index)
            lbStockTmp.Items.Insert(index + 1, tmpTmp)
            lbStockTmp.SelectedIndex = index + 1

            Dim temp, tempCode, code As String, arr As Array
            Dim arrTmp() As String
            Dim tempName As String
            temp = lbStock.SelectedItem
            tempCode = lbStockTmp.SelectedItem
            Try
                If Not temp Is Nothing Then
                    arr = temp.Split("(")
                    code = Replace(Replace(Replace(arr(1), "sh", ""), "sz", ""), ")", "")
                    tempName = arr(0)
                    txtCode.Text = code
                    txtName.Text = tempName
                    arrTmp = tempCode.Split("|")
                    txtCostPrice.Text = arrTmp(1)
                    txtCount.Text = arrTmp(2)
                Else
                    txtCode.Text = ""
                    txtName.Text = ""
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Colours a price against the previous close: equal strings or a zero price give Silver, a
    ''' higher price gives Red and anything else gives LimeGreen; e.g. "10.5" against "10.2" is Red.
    ''' </summary>
    Private Function getColor(ByVal price As String, ByVal yestoday As String) As Color
        If price = yestoday Then
            Return Color.Silver
        ElseIf Double.Parse(price) = 0 Then
            Return Color.Silver
        ElseIf Double.Parse(price) > Double.Parse(yestoday) Then
            Return Color.Red
        Else
            Return Color.LimeGreen
        End If
    End Function

    Private Sub chkAlert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAlert.CheckedChanged
        If chkAlert.Checked = True Then
            cmbAlertStyle.Enabled = True
            ' Turning alerts on picks the first style, so submit saves 1 rather than 0.
            cmbAlertStyle.SelectedIndex = 0
        Else
            cmbAlertStyle.Enabled = False
            ' Index -1 makes submit store strAlert as 0, meaning alerts are off.
            cmbAlertStyle.SelectedIndex = -1
        End If
    End Sub

    Private Sub btnBBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBBS.Click
        ' Opens a fixed web page through OpenUrl.
        OpenUrl("http://www.stockticker.example/wenchuan.asp")
    End Sub

    ''' <summary>
    ''' 获取上证指数的分时图回调函数
    ''' </summary>
    Protected Sub GetSHimgHandler(ByVal img As System.Drawing.Bitmap)
        ' A Nothing bitmap leaves the picture that imgSH already shows.
        If img Is Nothing = True Then Exit Sub
        Me.imgSH.Image = img
    End Sub

    Private Sub txtKey2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKey2.TextChanged
        ' Upper-cases the second hotkey part as it is typed, so submit saves it in upper case.
        txtKey2.Text = UCase(txtKey2.Text)
    End Sub

End Class

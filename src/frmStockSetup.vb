''' <summary>
''' Edits the watch list of stocks and the set of followed indexes, and saves both only when OK is
''' pressed. Three index-aligned stores describe the same stocks: lbStock shows "name(code)",
''' lbStockTmp holds "code|cost|count" strings, and tmpStock holds the Stock objects, so deletes and
''' moves change all three at the same position. Load fills them from mdlConstant.aStock and ticks
''' the index check boxes named in mdlConstant.strSZS. Selecting or moving a stock fills the detail
''' labels, computes the gain and colours the labels through setColor. OK writes the lists back to
''' mdlConstant and the XML settings; Cancel just closes.
''' </summary>
Public Class frmStockSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds 501 slots; init fills them from position 0 in list order and the rest stay Nothing.
    ''' Deletes and moves rebuild it through an ArrayList, and each delete shortens it by one while
    ''' positions stay aligned with both list boxes.
    ''' </summary>
    Public tmpStock(500) As StockInfoHelper.Stock

    Private Sub frmStockSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The status window stays up only while init runs; init catches its own exceptions, so
        ' Close is always reached.
        Dim _frmStatus As New frmStatus
        _frmStatus.Show("数据载入中……")
        Call init()
        _frmStatus.Close()
    End Sub

    Private Sub init()
        Dim i As Integer
        Try
            If Not mdlConstant.aStock Is Nothing Then
                For i = 0 To mdlConstant.aStock.Length - 1
                    ' Stocks whose code occurs in strSZS are the followed indexes handled by the
                    ' check boxes below, so they get no list entry. IndexOf is a substring test on
                    ' the comma-joined text.
                    If mdlConstant.strSZS.IndexOf(mdlConstant.aStock(i).GetCode) = -1 Then
                        ' The item count before the Add is the next free position, which keeps
                        ' tmpStock aligned with both lists; more than 501 kept stocks would
                        ' overflow the array and the catch would end loading there.
                        tmpStock(lbStock.Items.Count) = mdlConstant.aStock(i)
                        lbStock.Items.Add(mdlConstant.aStock(i).GetName() & "(" & mdlConstant.aStock(i).GetCode() & ")")
                        ' This "code|cost|count" form is what btnOK joins into strCodes.
                        lbStockTmp.Items.Add(mdlConstant.aStock(i).GetCode() & "|" & mdlConstant.aStock(i).GetCostPrice() & "|" & mdlConstant.aStock(i).GetCount())
                    End If

                Next
            End If
           

        Catch ex As Exception
            SaveLog(ex)
        End Try

        Try
            groupZS.Text = "关注指数"
            For i = 0 To groupZS.Controls.Count - 1
                ' Each check box's Tag holds an index code, and the box is ticked when that Tag
                ' occurs anywhere in strSZS.
                If mdlConstant.strSZS.IndexOf(groupZS.Controls.Item(i).Tag) > -1 Then
                    CType(groupZS.Controls.Item(i), CheckBox).Checked = True
                End If
            Next

        Catch ex As Exception
            SaveLog(ex)
        End Try


    End Sub

    Private Sub btnAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlert.Click
        Dim alert As New frmAlert
        alert.ShowDialog()

    End Sub

    Private Sub lbStock_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbStock.SelectedIndexChanged
        ' tmpStock is indexed through lbStockTmp, so its selection must match lbStock's before any
        ' stock is read.
        lbStockTmp.SelectedIndex = lbStock.SelectedIndex
        Try
            '在tmpStock中读取上面设置的股票代码（从全局变量读取） 

            Dim newStock As StockInfoHelper.Stock
            If lbStockTmp.SelectedIndex > -1 Then
                newStock = tmpStock(lbStockTmp.SelectedIndex)
                lblCode.Text = mdlCalvaZa.ShortCode(newStock.GetCode)
                lblStock.Text = newStock.GetName()
                lblPrice.Text = newStock.GetPrice()
                lblToday.Text = newStock.GetToday()
                lblYestoday.Text = newStock.GetYestoday()
                lblBuy.Text = newStock.GetBuy()
                lblSell.Text = newStock.GetSell()
                lblLow.Text = newStock.GetLow()
                lblhigh.Text = newStock.GetHigh()

                lblCjl.Text = newStock.GetCjl()
                lblCje.Text = newStock.GetCje()

                lblCB.Text = newStock.GetCostPrice()
                lblCount.Text = newStock.GetCount()

                Try
                    ' A stock marked 停盘 measures its gain from yesterday's close rather than from
                    ' the current price.
                    If newStock.GetScale().Equals("停盘") Then
                        ' Example: basis 12, cost 10, count 100 gives a gain of 200 and a rate of
                        ' (12 - 10) / 10 = 20.00%.
                        lblGain.Text = CStr((Double.Parse(newStock.GetYestoday()) - Double.Parse(newStock.GetCostPrice())) * Double.Parse(newStock.GetCount()))
                        ' The count is compared as text, so only exactly "0" gets a rate of "0"; a
                        ' cost of 0 with a nonzero count still divides.
                        If newStock.GetCount.Equals("0") Then
                            lblGainLv.Text = "0"
                        Else
                            lblGainLv.Text = ((Double.Parse(newStock.GetYestoday()) - Double.Parse(newStock.GetCostPrice())) / Double.Parse(newStock.GetCostPrice())).ToString("0.00%")
                        End If

                    Else
                        lblGain.Text = CStr((Double.Parse(newStock.GetPrice()) - Double.Parse(newStock.GetCostPrice())) * Double.Parse(newStock.GetCount()))

                        If newStock.GetCount.Equals("0") Then
                            lblGainLv.Text = "0"
                        Else
                            lblGainLv.Text = ((Double.Parse(newStock.GetPrice()) - Double.Parse(newStock.GetCostPrice())) / Double.Parse(newStock.GetCostPrice())).ToString("0.00%")
                        End If
                    End If
                Catch ex As Exception
                    ' An empty or non-numeric cost or count leaves no gain to show.
                    lblGain.Text = "" : lblGainLv.Text = ""
                    SaveLog(ex)
                End Try
                ' setColor parses every price with Double.Parse; if one fails, the outer catch
                ' logs it and the label colours keep their previous values.
                Call setColor(newStock)

            End If

        Catch ex As Exception
            SaveLog(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Each price is coloured against yesterday's close: red above, black equal, LimeGreen below.
    ''' Every price must parse as a Double, otherwise this throws. The cost price is read with Val,
    ''' so a stock without one is still coloured.
    ''' </summary>
    Public Sub setColor(ByVal stock As StockInfoHelper.Stock)
        Dim vPrice, vBuy, vSell, vOpen, vClose, vHigh, vLow, vCostPrice As Double
        vPrice = Double.Parse(stock.GetPrice)
        vClose = Double.Parse(stock.GetYestoday)
        vOpen = Double.Parse(stock.GetToday)
        vBuy = Double.Parse(stock.GetBuy)
        vSell = Double.Parse(stock.GetSell)
        vHigh = Double.Parse(stock.GetHigh)
        vLow = Double.Parse(stock.GetLow)
        vCostPrice = Val(stock.GetCostPrice)
        ' The gain labels follow the price the gain is measured from.
        Dim vBasis As Double = IIf(stock.GetScale().Equals("停盘"), vClose, vPrice)

        If vPrice > vClose Then lblPrice.ForeColor = Color.Red : Else If vPrice = vClose Then lblPrice.ForeColor = Color.Black : Else lblPrice.ForeColor = Color.LimeGreen
        If vOpen > vClose Then lblToday.ForeColor = Color.Red : Else If vOpen = vClose Then lblToday.ForeColor = Color.Black : Else lblToday.ForeColor = Color.LimeGreen
        If vBuy > vClose Then lblBuy.ForeColor = Color.Red : Else If vBuy = vClose Then lblBuy.ForeColor = Color.Black : Else lblBuy.ForeColor = Color.LimeGreen
        If vSell > vClose Then lblSell.ForeColor = Color.Red : Else If vSell = vClose Then lblSell.ForeColor = Color.Black : Else lblSell.ForeColor = Color.LimeGreen
        If vHigh > vClose Then lblhigh.ForeColor = Color.Red : Else If vHigh = vClose Then lblhigh.ForeColor = Color.Black : Else lblhigh.ForeColor = Color.LimeGreen
        If vLow > vClose Then lblLow.ForeColor = Color.Red : Else If vLow = vClose Then lblLow.ForeColor = Color.Black : Else lblLow.ForeColor = Color.LimeGreen

        ' The gain colour compares the chosen basis with the cost: with cost 10, a basis of 10
        ' turns both gain labels black and 10.5 turns them red.
        If vBasis > vCostPrice Then lblGain.ForeColor = Color.Red : lblGainLv.ForeColor = Color.Red : Else If vBasis = vCostPrice Then lblGain.ForeColor = Color.Black : lblGainLv.ForeColor = Color.Black : Else lblGain.ForeColor = Color.LimeGreen : lblGainLv.ForeColor = Color.LimeGreen

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim add As New frmAdd
        ' ShowDialog(Me) makes this form the owner and blocks until frmAdd closes; selecting the
        ' first row afterwards refreshes the details through SelectedIndexChanged when the
        ' selection actually changes.
        add.ShowDialog(Me)
        If lbStock.Items.Count > 0 Then
            lbStock.SelectedIndex = 0
            lbStockTmp.SelectedIndex = 0
        End If

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Without a selection only a message is shown and no edit form opens.
        If lbStock.SelectedIndex = -1 Then
            MsgBox("请选择需要修改的股票")
            Exit Sub
        Else
            Dim edit As New frmEdit
            edit.ShowDialog(Me)

        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lbStock.SelectedIndex = -1 Then
            MsgBox("请选择需要删除的股票")
            Exit Sub
        Else
            Dim index As Integer
            ' Read from lbStockTmp, whose selection the selection handler keeps equal to
            ' lbStock's.
            index = lbStockTmp.SelectedIndex
            lbStock.Items.Remove(lbStock.SelectedItem)
            lbStockTmp.Items.Remove(lbStockTmp.Items.Item(index))


            ' The ArrayList copy includes the trailing Nothing slots; removing at index shifts
            ' later stocks down by one, just as the list boxes shifted.
            Dim arrTmp As New ArrayList(tmpStock)
            arrTmp.RemoveAt(index)
            tmpStock = CType(arrTmp.ToArray(GetType(StockInfoHelper.Stock)), StockInfoHelper.Stock())

        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim allCodes As String = ""
        Dim j As Int16
        ' Example: rows "A|10|100" and "B|5|200" join to "A|10|100,B|5|200", with no trailing
        ' comma.
        For j = 0 To lbStockTmp.Items.Count - 1
            If j = lbStockTmp.Items.Count - 1 Then
                allCodes += lbStockTmp.Items.Item(j)
            Else
                allCodes += lbStockTmp.Items.Item(j) + ","
            End If
        Next
        mdlConstant.strCodes = allCodes
        ' Cleared first so unticked indexes drop out; each ticked Tag is followed by a comma,
        ' giving for example "X,Y,". Every control in groupZS must be a CheckBox, or the cast
        ' throws.
        mdlConstant.strSZS = ""
        For j = 0 To groupZS.Controls.Count - 1
            If CType(groupZS.Controls.Item(j), CheckBox).Checked Then
                mdlConstant.strSZS += groupZS.Controls.Item(j).Tag + ","
            End If

        Next
        ' Codes are saved first, then all option globals, of which only strSZS is changed by this
        ' form.
        Call SetStockXML(mdlConstant.strCodes)
        Call SetOptionXML(mdlConstant.strScroll, mdlConstant.strFresh, mdlConstant.strScrollType, mdlConstant.strShow, mdlConstant.strOpacity, mdlConstant.strStyle, mdlConstant.strAlert, mdlConstant.strBK, mdlConstant.strSZS, mdlConstant.strColumn)

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Nothing is written to mdlConstant and neither XML saver runs, so deletes and moves made
        ' in this form are not kept.
        Me.Close()

    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' The first row cannot move up, and with no selection there is nothing to move.
        If lbStock.SelectedIndex = -1 Or lbStock.SelectedIndex = 0 Then
            Exit Sub
        End If

        Dim n As Integer
        n = lbStock.Items.Count()
        Dim iIndex As Integer
        iIndex = lbStock.SelectedIndex
        ' After the guard above this always holds for a selected row.
        If n - 1 >= iIndex Then
            Dim item As Object
            Dim itemTmp As Object
            ' Both items are captured before any change: RemoveAt clears lbStock's selection, and
            ' setting SelectedIndex runs the selection handler, which moves lbStockTmp's
            ' selection.
            item = lbStock.SelectedItem
            itemTmp = lbStockTmp.SelectedItem
            lbStock.Items.RemoveAt(iIndex)
            ' Example: [A, B, C] with C selected (2) becomes [A, C, B] with selection 1.
            lbStock.Items.Insert(iIndex - 1, item)
            ' The selection handler runs here while lbStockTmp and tmpStock are still in the old
            ' order, so the details briefly show the neighbour until the refresh below.
            lbStock.SelectedIndex = iIndex - 1
            lbStockTmp.Items.RemoveAt(iIndex)
            lbStockTmp.Items.Insert(iIndex - 1, itemTmp)
            lbStockTmp.SelectedIndex = iIndex - 1

            ' The same move on tmpStock keeps the three stores aligned.
            Dim arrTmp As New ArrayList(tmpStock)
            Dim stockTmp As StockInfoHelper.Stock = tmpStock(iIndex)
            arrTmp.RemoveAt(iIndex)
            arrTmp.Insert(iIndex - 1, stockTmp)
            tmpStock = CType(arrTmp.ToArray(GetType(StockInfoHelper.Stock)), StockInfoHelper.Stock())

            '改变上移之后对应的股票信息
            Try
                Dim newStock As StockInfoHelper.Stock
                ' Repeats the selection handler's detail fill now that tmpStock is in the new
                ' order.
                newStock = tmpStock(lbStockTmp.SelectedIndex)
                lblCode.Text = mdlCalvaZa.ShortCode(newStock.GetCode)
                lblStock.Text = newStock.GetName()
                lblPrice.Text = newStock.GetPrice()
                lblToday.Text = newStock.GetToday()
                lblYestoday.Text = newStock.GetYestoday()
                lblBuy.Text = newStock.GetBuy()
                lblSell.Text = newStock.GetSell()
                lblLow.Text = newStock.GetLow()
                lblhigh.Text = newStock.GetHigh()

                lblCjl.Text = newStock.GetCjl()
                lblCje.Text = newStock.GetCje()

                lblCB.Text = newStock.GetCostPrice()
                lblCount.Text = newStock.GetCount()

                Try
                    If newStock.GetScale().Equals("停盘") Then
                        lblGain.Text = CStr((Double.Parse(newStock.GetYestoday()) - Double.Parse(newStock.GetCostPrice())) * Double.Parse(newStock.GetCount()))
                        If newStock.GetCount.Equals("0") Then
                            lblGainLv.Text = "0"
                        Else
                            lblGainLv.Text = ((Double.Parse(newStock.GetYestoday()) - Double.Parse(newStock.GetCostPrice())) / Double.Parse(newStock.GetCostPrice())).ToString("0.00%")
                        End If

                    Else
                        lblGain.Text = CStr((Double.Parse(newStock.GetPrice()) - Double.Parse(newStock.GetCostPrice())) * Double.Parse(newStock.GetCount()))

                        If newStock.GetCount.Equals("0") Then
                            lblGainLv.Text = "0"
                        Else
                            lblGainLv.Text = ((Double.Parse(newStock.GetPrice()) - Double.Parse(newStock.GetCostPrice())) / Double.Parse(newStock.GetCostPrice())).ToString("0.00%")
                        End If
                    End If
                Catch ex As Exception
                    ' An empty or non-numeric cost or count leaves no gain to show.
                    lblGain.Text = "" : lblGainLv.Text = ""
                    SaveLog(ex)
                End Try
                Call setColor(newStock)

            
            Catch ex As Exception
                SaveLog(ex)
            End Try

        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        ' The last row cannot move down; after this guard, n - 1 > iIndex always holds.
        If lbStock.SelectedIndex = -1 Or lbStock.SelectedIndex = lbStock.Items.Count - 1 Then
            Exit Sub
        End If

        Dim n As Integer
        n = lbStock.Items.Count()
        Dim iIndex As Integer
        iIndex = lbStock.SelectedIndex
        If n - 1 > iIndex Then
            Dim item As Object
            Dim itemTmp As Object
            item = lbStock.SelectedItem
            itemTmp = lbStockTmp.SelectedItem
            lbStock.Items.RemoveAt(iIndex)
            ' Example: [A, B, C] with A selected (0) becomes [B, A, C] with selection 1.
            lbStock.Items.Insert(iIndex + 1, item)
            lbStock.SelectedIndex = iIndex + 1
            lbStockTmp.Items.RemoveAt(iIndex)
            lbStockTmp.Items.Insert(iIndex + 1, itemTmp)
            lbStockTmp.SelectedIndex = iIndex + 1

            Dim arrTmp As New ArrayList(tmpStock)
            Dim stockTmp As StockInfoHelper.Stock = tmpStock(iIndex)
            arrTmp.RemoveAt(iIndex)
            arrTmp.Insert(iIndex + 1, stockTmp)
            tmpStock = CType(arrTmp.ToArray(GetType(StockInfoHelper.Stock)), StockInfoHelper.Stock())

            '改变下移之后对应的股票信息
            Try
                Dim newStock As StockInfoHelper.Stock
                ' Refills the details from the reordered tmpStock, correcting what the selection
                ' handler showed mid-move.
                newStock = tmpStock(lbStockTmp.SelectedIndex)
                lblCode.Text = mdlCalvaZa.ShortCode(newStock.GetCode)
                lblStock.Text = newStock.GetName()
                lblPrice.Text = newStock.GetPrice()
                lblToday.Text = newStock.GetToday()
                lblYestoday.Text = newStock.GetYestoday()
                lblBuy.Text = newStock.GetBuy()
                lblSell.Text = newStock.GetSell()
                lblLow.Text = newStock.GetLow()
                lblhigh.Text = newStock.GetHigh()

                lblCjl.Text = newStock.GetCjl()
                lblCje.Text = newStock.GetCje()

                lblCB.Text = newStock.GetCostPrice()
                lblCount.Text = newStock.GetCount()

                Try
                    If newStock.GetScale().Equals("停盘") Then
                        lblGain.Text = CStr((Double.Parse(newStock.GetYestoday()) - Double.Parse(newStock.GetCostPrice())) * Double.Parse(newStock.GetCount()))
                        If newStock.GetCount.Equals("0") Then
                            lblGainLv.Text = "0"
                        Else
                            lblGainLv.Text = ((Double.Parse(newStock.GetYestoday()) - Double.Parse(newStock.GetCostPrice())) / Double.Parse(newStock.GetCostPrice())).ToString("0.00%")
                        End If

                    Else
                        lblGain.Text = CStr((Double.Parse(newStock.GetPrice()) - Double.Parse(newStock.GetCostPrice())) * Double.Parse(newStock.GetCount()))

                        If newStock.GetCount.Equals("0") Then
                            lblGainLv.Text = "0"
                        Else
                            lblGainLv.Text = ((Double.Parse(newStock.GetPrice()) - Double.Parse(newStock.GetCostPrice())) / Double.Parse(newStock.GetCostPrice())).ToString("0.00%")
                        End If
                    End If
                Catch ex As Exception
                    ' An empty or non-numeric cost or count leaves no gain to show.
                    lblGain.Text = "" : lblGainLv.Text = ""
                    SaveLog(ex)
                End Try
                Call setColor(newStock)

             
            Catch ex As Exception
                SaveLog(ex)
            End Try
        End If
    End Sub
   
End Class

''' <summary>
''' Edits one sales order: LoadSettings fills the customer boxes, the notes grid and the product
''' line items for the given order Guid, and the save button writes them back. Line items sit in a
''' flow panel and come from a fixed pool of three controls. ControlCheck takes blank items out of
''' the middle and keeps one blank item at the end while a pooled slot is free. Each item raises
''' events that lead back to ControlCheck and UpdateTotals, which rebuilds subtotal, tax, fee and
''' grand total from the items' text. guidOrder, used by saving and queuing, is set only in
''' LoadSettings, so that call comes first.
''' </summary>
Public Class frmSalesManagement
    ''' <summary>
    ''' Pool of line item controls. ControlCheck creates each slot on first need and later re-adds
    ''' slots whose InUse is False, so the panel never holds more than three items.
    ''' </summary>
    Dim ucLineItems(0 To 2) As ucProductLineItem
    Dim iCurrentIndex As Integer
    ''' <summary>
    ''' Key of the open order, set from text in LoadSettings and used as the owner for every load,
    ''' delete, insert and queue entry.
    ''' </summary>
    Dim guidOrder As Guid

    Private Sub tmrCheckBrowserComplete_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmSalesManagement_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled only when the prompt setting is on and the user answers No;
        ' otherwise the order list form is made visible again.
        If My.Settings.bPromptOnClose Then
            Dim iResult As MsgBoxResult
            iResult = MsgBox("Are you sure you want to close? (You can turn this prompt off in the Options menu.)", MsgBoxStyle.YesNo, "Close?")
            If iResult = MsgBoxResult.No Then e.Cancel = True : Exit Sub
        End If
        frmOrderManagement.Visible = True
    End Sub

    ''' <summary>
    ''' Opens an order: orderID is its Guid as text and orderText its list text, e.g. "C3, 2026".
    ''' </summary>
    Public Sub LoadSettings(ByVal name As String, ByVal location As String, ByVal orderID As String, ByVal orderText As String)
        txtName.Text = name
        txtLocation.Text = location
        txtCampaign.Text = orderText
        ' New Guid throws a FormatException if orderID is not Guid text, before any table is
        ' filled.
        guidOrder = New Guid(orderID)

        ' The notes grid cannot add rows, so an order with no note yet gets its one row here.
        TblOrderNotesTableAdapter.Fill(DatafileDataSet.tblOrderNotes, guidOrder)
        If TblOrderNotesBindingSource.Count = 0 Then DatafileDataSet.tblOrderNotes.AddtblOrderNotesRow(Guid.NewGuid, guidOrder, My.Settings.sDefaultNote)

        ' Each saved line goes into the blank item that ControlCheck leaves at the end of the panel.
        TblOrderDataTableAdapter.Fill(DatafileDataSet.tblOrderData, guidOrder)
        For Each row As datafileDataSet.tblOrderDataRow In DatafileDataSet.tblOrderData
            ControlCheck()
            Dim item As ucProductLineItem = flpLineItems.Controls(flpLineItems.Controls.Count - 1)
            item.txtProdID.Text = row.clmProductID
            item.txtDescription.Text = row.clmProductDescription
            item.txtPrice.Text = row.clmProductCost
            item.txtPage.Text = row("clmProductPage").ToString
            item.chkTax.Checked = row("clmTaxable")
            item.txtQuantity.Text = row("clmQuantity").ToString
            item.txtTotal.Text = row("clmTotal").ToString
        Next
        ' Adds the trailing blank item after the last filled line, or the only item when the order
        ' has no lines.
        ControlCheck()

        ' With no saved fee the box stays empty, so UpdateTotals uses the setting.
        TblOrderTotalTableAdapter.Fill(DatafileDataSet.tblOrderTotal, guidOrder)
        If TblOrderTotalBindingSource.Count > 0 Then txtOrderProcessingFee.Text = DatafileDataSet.tblOrderTotal(0)("clmOrderProcessingFee").ToString
        ' Fills the subtotal, tax and grand total boxes and formats the fee.
        UpdateTotals()
    End Sub

    Private Sub frmSalesManagement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each row is as tall as the grid, so the single note row fills it.
        dgNotes.RowTemplate.Height = dgNotes.Height
    End Sub

    ''' <summary>
    ''' Keeps the panel as filled items followed by one blank item. While walking the panel, a blank
    ''' item that is not last is taken out, flagged unused and unhooked, and a blank last item ends
    ''' the method. When the last item is filled or the panel was empty, the first pool slot that is
    ''' empty or unused is added, hooked and flagged. For example, with filled items in slots 0 and
    ''' 1, slot 2 is created as the new blank; with all three slots in use nothing is added.
    ''' </summary>
    Private Sub ControlCheck()
        Dim bNeedsFreeControl As Boolean = False
        Dim iCount As Integer = 0
        ' An empty panel gets its first item below, and UpdateTotals first sets the total boxes
        ' from no items.
        If flpLineItems.Controls.Count = 0 Then UpdateTotals() : bNeedsFreeControl = True
        For Each UserControl As ucProductLineItem In flpLineItems.Controls()
            iCount += 1
            ' Only the last item decides whether a new blank is needed; a blank last item means
            ' the panel already ends correctly, so the pool is left alone.
            If iCount = flpLineItems.Controls.Count Then
                If Not UserControl.txtProdID.Text = "" Then
                    bNeedsFreeControl = True
                    Continue For
                Else : Exit Sub
                End If
            End If
            If UserControl.txtProdID.Text = "" Then
                UserControl.InUse = False
                RemoveHandler UserControl.UserLeftControl, AddressOf ReIndexControls
                RemoveHandler UserControl.GrandTotalChanged, AddressOf GrandTotalChanged
                RemoveHandler UserControl.RemoveMe, AddressOf DeleteThisControl
                flpLineItems.Controls.Remove(UserControl)
            End If
        Next
        If bNeedsFreeControl Then
            For iCount = 0 To 2
                If ucLineItems(iCount) Is Nothing Then
                    ucLineItems(iCount) = New ucProductLineItem
                    flpLineItems.Controls.Add(ucLineItems(iCount))
                    AddHandler ucLineItems(iCount).UserLeftControl, AddressOf ReIndexControls
                    AddHandler ucLineItems(iCount).GrandTotalChanged, AddressOf GrandTotalChanged
                    AddHandler ucLineItems(iCount).RemoveMe, AddressOf DeleteThisControl
                    ucLineItems(iCount).InUse = True
                    Exit Sub
                ElseIf Not (ucLineItems(iCount) Is Nothing) And ucLineItems(iCount).InUse = False Then
                    flpLineItems.Controls.Add(ucLineItems(iCount))
                    AddHandler ucLineItems(iCount).UserLeftControl, AddressOf ReIndexControls
                    AddHandler ucLineItems(iCount).GrandTotalChanged, AddressOf GrandTotalChanged
                    AddHandler ucLineItems(iCount).RemoveMe, AddressOf DeleteThisControl
                    ucLineItems(iCount).InUse = True
                    ucLineItems(iCount).ResetEverything()
                    Exit Sub
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sums each item's total text after dropping "$", counting text in parentheses as negative.
    ''' Tax is the taxable totals times dTaxRate percent. For example, "$100.00" taxed and
    ''' "($20.00)" untaxed at rate 8 give subtotal 80.00 and tax 8.00. Text that fails to parse adds
    ''' nothing.
    ''' </summary>
    Private Sub UpdateTotals()
        Dim dSubTotal As Double = 0
        Dim dTax As Double = 0
        For Each UserControl As ucProductLineItem In flpLineItems.Controls
            If Not UserControl.txtTotal.Text = "" Then
                Try
                    Dim sItemTotal As String = UserControl.txtTotal.Text.Replace("$", "")
                    If sItemTotal.StartsWith("(") And sItemTotal.EndsWith(")") Then
                        sItemTotal = sItemTotal.Replace("(", "")
                        sItemTotal = sItemTotal.Replace(")", "")
                        dSubTotal -= Double.Parse(sItemTotal)
                        If UserControl.chkTax.Checked Then dTax += (Double.Parse(sItemTotal) * (My.Settings.dTaxRate / 100)) * -1
                    Else
                        dSubTotal += Double.Parse(sItemTotal)
                        If UserControl.chkTax.Checked Then dTax += (Double.Parse(sItemTotal) * (My.Settings.dTaxRate / 100))
                    End If
                Catch ex As Exception
                End Try
            End If
        Next

        txtSubTotal.Text = FormatCurrency(dSubTotal, 2)
        txtTax.Text = FormatCurrency(dTax, 2)

        ' Empty fee text takes the setting, other text is reformatted as currency, and text
        ' FormatCurrency cannot convert is replaced by the setting.
        Try
            If txtOrderProcessingFee.Text = "" Then
                txtOrderProcessingFee.Text = FormatCurrency(My.Settings.dOrderProcessingFee, 2)
            Else
                txtOrderProcessingFee.Text = FormatCurrency(txtOrderProcessingFee.Text, 2)
            End If
        Catch ex As Exception
            txtOrderProcessingFee.Text = FormatCurrency(My.Settings.dOrderProcessingFee, 2)
        End Try

        ' Grand total is subtotal plus tax plus fee; the example above with a 2.50 fee gives
        ' 90.50.
        txtGrandTotal.Text = FormatCurrency(dSubTotal + dTax + CType(txtOrderProcessingFee.Text, Double), 2)
    End Sub

    ''' <summary>
    ''' Handler for an item's GrandTotalChanged event.
    ''' </summary>
    Private Sub GrandTotalChanged()
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Handler for an item's UserLeftControl event: reshapes the panel, then recomputes the totals.
    ''' </summary>
    Private Sub ReIndexControls(ByRef e As ucProductLineItem)
        ControlCheck()
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Handler for an item's RemoveMe event. It does the same work as ReIndexControls, so
    ''' ControlCheck drops an item whose product ID is blank unless it is last.
    ''' </summary>
    Private Sub DeleteThisControl(ByRef e As ucProductLineItem)
        ControlCheck()
        UpdateTotals()
    End Sub

    Private Sub cmdSaveOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveOrder.Click
        ' New lines and totals are written only after the old ones are deleted. When a step
        ' fails the user is told, and the order is neither queued nor closed, so the edits stay.
        If DeleteOldOrderData(guidOrder) Then
            If Not WriteOrderData(guidOrder) Then Exit Sub
            ' Commits any edit still open in the notes grid so that Update writes it.
            TblOrderNotesBindingSource.EndEdit()
            TblOrderNotesTableAdapter.Update(DatafileDataSet.tblOrderNotes)
        Else
            MsgBox("The order could not be saved, as its old lines could not be removed.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' Queuing and closing run only after the old data was removed and every line was written.
        If My.Settings.bAddToQueOnSave Then AddToQue()
        If My.Settings.bCloseOnSave Then Me.Close()
    End Sub

    Private Sub AddToQue()
        Try
            ' A queue row is added only when CheckForDuplicate reports none for this order; it is
            ' titled with the name and campaign joined by " - " and stamped with the current time.
            If Not frmPrintQue.CheckForDuplicate(guidOrder) Then frmPrintQue.TblPrintQueTableAdapter.Insert(Guid.NewGuid, guidOrder, txtName.Text & " - " & txtCampaign.Text, Now, txtName.Text, txtLocation.Text, txtCampaign.Text)
        Catch ex As Exception
            MsgBox("Error adding order to que: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the owner's rows into each table, removes them through its binding source and pushes
    ''' the deletes with Update, lines first, then totals. An Update that throws returns False at
    ''' once, so a failure on the lines leaves the totals untouched. Otherwise the result is True
    ''' only when both binding sources are empty.
    ''' </summary>
    Private Function DeleteOldOrderData(ByVal owner As Guid) As Boolean
        TblOrderDataTableAdapter.Fill(DatafileDataSet.tblOrderData, owner)
        While TblOrderDataBindingSource.Count > 0
            TblOrderDataBindingSource.RemoveCurrent()
        End While
        Try
            TblOrderDataTableAdapter.Update(DatafileDataSet.tblOrderData)
        Catch ex As Exception
            Return False
        End Try

        TblOrderTotalTableAdapter.Fill(DatafileDataSet.tblOrderTotal, owner)
        While TblOrderTotalBindingSource.Count > 0
            TblOrderTotalBindingSource.RemoveCurrent()
        End While
        Try
            TblOrderTotalTableAdapter.Update(DatafileDataSet.tblOrderTotal)
        Catch ex As Exception
            Return False
        End Try

        If TblOrderDataBindingSource.Count = 0 And TblOrderTotalBindingSource.Count = 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' The function's name holds its result, which stays True until a line insert fails.
    ''' </summary>
    Private Function WriteOrderData(ByVal owner As Guid) As Boolean
        WriteOrderData = True
        For Each UserControl As ucProductLineItem In flpLineItems.Controls
            ' The trailing blank item has no product ID and is skipped. A line whose insert fails
            ' is reported, and the result is then False.
            If Not UserControl.txtProdID.Text = "" Then
                Try
                    TblOrderDataTableAdapter.Insert(Guid.NewGuid, owner, UserControl.txtProdID.Text, UserControl.txtDescription.Text, UserControl.txtPrice.Text, UserControl.txtPage.Text, UserControl.chkTax.Checked, UserControl.txtQuantity.Text, UserControl.txtTotal.Text)
                Catch ex As Exception
                    MsgBox("Error saving line " & UserControl.txtProdID.Text & ": " & ex.Message, MsgBoxStyle.Critical, "Error")
                    WriteOrderData = False
                End Try
            End If
        Next

        ' The totals rows are cleared again and replaced by one row holding the text of the four
        ' total boxes. Errors in these steps are swallowed and do not change the result.
        Try
            TblOrderTotalTableAdapter.Fill(DatafileDataSet.tblOrderTotal, owner)
            While TblOrderTotalBindingSource.Count > 0
                TblOrderTotalBindingSource.RemoveCurrent()
            End While
            TblOrderTotalTableAdapter.Update(DatafileDataSet.tblOrderTotal)
        Catch ex As Exception

        End Try
        Try
            TblOrderTotalTableAdapter.Insert(Guid.NewGuid, owner, txtSubTotal.Text, txtTax.Text, txtOrderProcessingFee.Text, txtGrandTotal.Text)
        Catch ex As Exception

        End Try
        ' Reloads the saved lines so the table matches the stored rows.
        TblOrderDataTableAdapter.Fill(DatafileDataSet.tblOrderData, owner)
    End Function

    ''' <summary>
    ''' Leaving the fee box reformats it and recomputes the grand total.
    ''' </summary>
    Private Sub txtOrderProcessingFee_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrderProcessingFee.Leave
        UpdateTotals()
    End Sub

    ''' <summary>
    ''' Runs each time the form is shown. The limit it mentions matches the three-slot pool used by
    ''' ControlCheck.
    ''' </summary>
    Private Sub frmSalesManagement_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        MsgBox("You can only add a few products to an order in the demo version, upgrade today to remove ths limit.", MsgBoxStyle.Information, "Upgrade")
    End Sub
End Class

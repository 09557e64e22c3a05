' Lets the user pick an active customer, list that customer's orders for one year, add an order
' for a campaign and year, delete an order with its child rows, queue an order for printing, or
' open it in frmSalesManagement. Each list view item holds the order ID as its Name and a label
' such as "C3, 2010" (campaign 3, year 2010) as its Text. Every action reads the order back from
' the selected item. RefreshOrders refills tblOrders for the selected customer and dlYear and
' rebuilds the list view, so it runs after each change of customer, year or order.
Imports System.Data.SqlServerCe

Public Class frmOrderManagement

#Region "Start and Close"
    ''' <summary>
    ''' Closing this form brings the main menu back.
    ''' </summary>
    Private Sub frmOrderManagement_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        frmMainMenu.Show()
    End Sub
#End Region

#Region "Loading"
    Private Sub frmOrderManagement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load Data
        Me.TblCustomerInfoTableAdapter.FillActiveCustomers(Me.DatafileDataSet.tblCustomerInfo, True)
        ' The list follows the first customer shown; Mono leaves it unselected after the fill.
        lbCustomers.SelectedIndex = Me.TblCustomerInfoBindingSource.Position
        ' Orders are loaded only when a customer is actually selected, because RefreshOrders
        ' filters by lbCustomers.SelectedValue.
        If lbCustomers.SelectedIndex >= 0 Then
            RefreshOrders("", False)
        End If

        'Populate the year dropdownlist
        PopulateYears()

        ' When this text matches an entry added by PopulateYears, the combo box selects it, which
        ' raises dlYear_SelectedIndexChanged and reloads the orders for the current year.
        dlYear.Text = Date.Today.Year.ToString
        dlCampaign.Text = "1"
    End Sub
    Private Sub PopulateYears()
        Dim i As Integer

        dlYear.Items.Clear()

        ' Offers every year from 2009 through next year, so orders can be entered ahead of time.
        For i = 2009 To Date.Today.Year + 1
            dlYear.Items.Add(i.ToString)
        Next
    End Sub
#End Region

#Region "Add Order"
    Private Sub cmdAddOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddOrder.Click
        ' At most two orders can be listed for the current customer and year. The count comes from
        ' the rebuilt list view, not the database.
        If lvOrders.Items.Count >= 2 Then
            MsgBox("You have reached the order limit for this customer. Upgrade to the full version to remove this limit!", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Upgrade")
            Exit Sub
        End If

        For Each it As ListViewItem In lvOrders.Items
            ' Builds the same label RefreshOrders shows, for example campaign 3 and year 2010 give
            ' "C3, 2010". Only the first matching item triggers the question.
            If it.Text = "C" & dlCampaign.Text & ", " & dlYear.Text Then
                Select Case MsgBox("Order already exists, create another anyway?", MsgBoxStyle.YesNo, "Duplicates Detected.")
                    Case MsgBoxResult.No
                        lvOrders.Focus()
                        it.Focused = True
                        it.Selected = True
                        Exit Sub
                    ' On Yes, the loop stops and the duplicate order is inserted anyway.
                    Case Else
                        Exit For
                End Select
            End If
        Next

        ' Stores a new ID, the customer, the campaign, the year and today's date. The list is then
        ' rebuilt and the new label selected. If a duplicate exists, the first item with that
        ' label is the one selected.
        Me.TblOrdersTableAdapter.Insert(Guid.NewGuid, lbCustomers.SelectedValue, dlCampaign.Text, dlYear.Text, Date.Today)
        RefreshOrders("C" & dlCampaign.Text & ", " & dlYear.Text, True)
    End Sub
#End Region

#Region "List Box"
    Private Sub lbCustomers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbCustomers.SelectedIndexChanged
        RefreshOrders("", False)
    End Sub

    Private Sub RefreshOrders(ByVal ItemToSelect As String, ByVal SelItem As Boolean)
        ' Replaces tblOrders with the rows for the selected customer and year. The binding source
        ' then exposes exactly those rows.
        Me.TblOrdersTableAdapter.Fill(Me.DatafileDataSet.tblOrders, lbCustomers.SelectedValue, dlYear.Text)
        lvOrders.Clear()

        If Me.TblOrdersBindingSource.Count <= 0 Then Exit Sub

        Dim drv As System.Data.DataRowView
        Dim i As Integer
        For i = 0 To Me.TblOrdersBindingSource.Count - 1
            drv = Me.TblOrdersBindingSource.Item(i)
            ' Column 0 becomes the item key (Name), which later code turns back into a Guid.
            ' Columns 2 and 3 form the "C<campaign>, <year>" text, and 0 is the image index.
            lvOrders.Items.Add(drv.Item(0).ToString, "C" & drv.Item(2).ToString & ", " & drv.Item(3).ToString, 0)
        Next

        ' Selecting the item also focuses the list view, so a freshly added order is highlighted.
        If SelItem Then
            For Each it As ListViewItem In lvOrders.Items
                If it.Text = ItemToSelect Then
                    lvOrders.Focus()
                    it.Selected = True
                    it.Focused = True
                    Exit Sub
                End If
            Next
        End If
    End Sub
#End Region

    Private Sub dlYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dlYear.SelectedIndexChanged
        RefreshOrders("", False)
    End Sub

    Private Sub lvOrders_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvOrders.ItemActivate
        frmSalesManagement.Show()
        ' Passes the customer name, location, order ID and order label. This form is hidden rather
        ' than closed, so FormClosing does not show the main menu.
        frmSalesManagement.LoadSettings(lbCustomers.Text, txtLocation.Text, lvOrders.SelectedItems(0).Name, lvOrders.SelectedItems(0).Text)
        Me.Visible = False
    End Sub

#Region "Close and Delete"
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim ID As Guid

        If lvOrders.SelectedItems.Count <= 0 Then Exit Sub
        Select Case MsgBox("Are you sure you want to delete the selected order?", MsgBoxStyle.YesNo, "Delete?")
            Case MsgBoxResult.No : Exit Sub
        End Select

        Try
            ' The item Name holds the order ID. A Name that is not a valid Guid is reported and
            ' the delete stops.
            ID = New Guid(lvOrders.SelectedItems(0).Name)
        Catch ex As Exception
            MsgBox("An error occured converting data. Message: " & ex.Message, MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try

        'need to delete all child data; the order itself is kept when any of it stays
        Try
            ' Child rows are removed in this order: data, notes, totals, print queue. The first
            ' step that returns False stops the delete, so the order row is kept.
            If Not DeleteOldOrderData(ID) Then MsgBox("All order data could not be deleted.", MsgBoxStyle.Critical, "Error!") : Exit Sub
            If Not DeleteOldOrderNotes(ID) Then MsgBox("All order notes data could not be deleted.", MsgBoxStyle.Critical, "Error!") : Exit Sub
            If Not DeleteOldOrderTotal(ID) Then MsgBox("Order totals data could not be deleted.", MsgBoxStyle.Critical, "Error!") : Exit Sub
            If Not DeleteOrderFromPQ(ID) Then MsgBox("Order could not be deleted from the print que.", MsgBoxStyle.Critical, "Error!") : Exit Sub
        Catch ex As Exception
            MsgBox("An error occured trying to delete the selected order: " & ex.Message, MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try

        Try
            ' The order row is deleted only after all of its child rows are gone.
            Me.TblOrdersTableAdapter.Delete(ID)
        Catch ex As Exception
            MsgBox("An error occured trying to delete the selected order: " & ex.Message, MsgBoxStyle.Critical, "Error!")
        End Try

        RefreshOrders("", False)
    End Sub

    Private Function DeleteOrderFromPQ(ByVal owner As Guid) As Boolean
        ' Loads the print queue entries for this order, then removes each one through the binding
        ' source. Update sends those deletions to the database.
        Me.TblPrintQueTableAdapter.FillBy(Me.DatafileDataSet.tblPrintQue, owner)

        While Me.TblPrintQueBindingSource.Count > 0
            Me.TblPrintQueBindingSource.RemoveCurrent()
        End While

        Try
            Me.TblPrintQueTableAdapter.Update(Me.DatafileDataSet.tblPrintQue)
        Catch ex As Exception
            ' A failed Update returns False, which stops cmdDelete_Click before the order itself
            ' is deleted.
            Return False
        End Try

        Return True
    End Function

    Private Function DeleteOldOrderNotes(ByVal owner As Guid) As Boolean
        Me.TblOrderNotesTableAdapter.Fill(Me.DatafileDataSet.tblOrderNotes, owner)

        While Me.TblOrderNotesBindingSource.Count > 0
            Me.TblOrderNotesBindingSource.RemoveCurrent()
        End While

        Try
            Me.TblOrderNotesTableAdapter.Update(Me.DatafileDataSet.tblOrderNotes)
        Catch ex As Exception
            Return False
        End Try

        ' Reports success only when no notes rows remain bound. If rows remain, the function ends
        ' without a Return and yields False, the Boolean default.
        If Me.TblOrderNotesBindingSource.Count <= 0 Then Return True
    End Function

    Private Function DeleteOldOrderTotal(ByVal owner As Guid) As Boolean
        Me.TblOrderTotalTableAdapter.Fill(Me.DatafileDataSet.tblOrderTotal, owner)

        While Me.TblOrderTotalBindingSource.Count > 0
            Me.TblOrderTotalBindingSource.RemoveCurrent()
        End While

        Try
            Me.TblOrderTotalTableAdapter.Update(Me.DatafileDataSet.tblOrderTotal)
        Catch ex As Exception
            Return False
        End Try

        ' Same rule as the notes: True only when no totals rows remain bound.
        If Me.TblOrderTotalBindingSource.Count <= 0 Then Return True
    End Function

    Private Function DeleteOldOrderData(ByVal owner As Guid) As Boolean
        Me.TblOrderDataTableAdapter.Fill(Me.DatafileDataSet.tblOrderData, owner)

        While Me.TblOrderDataBindingSource.Count > 0
            Me.TblOrderDataBindingSource.RemoveCurrent()
        End While

        Try
            Me.TblOrderDataTableAdapter.Update(Me.DatafileDataSet.tblOrderData)
        Catch ex As Exception
            Return False
        End Try

        ' Same rule as the notes: True only when no order data rows remain bound.
        If Me.TblOrderDataBindingSource.Count <= 0 Then Return True
    End Function
#End Region

#Region "Add To Print Que"
    Private Sub cmdAddToPrintQue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddToPrintQue.Click
        AddToPrintQue()
    End Sub

    ''' <summary>
    ''' Public, so other forms can queue the order selected here. It does nothing when no order is
    ''' selected.
    ''' </summary>
    Public Sub AddToPrintQue()
        If lvOrders.SelectedItems.Count <= 0 Then Exit Sub

        'Let the user know we have already addeded the order to the print que
        Try
            Dim g As Guid = New Guid(lvOrders.SelectedItems(0).Name)

            ' frmPrintQue.CheckForDuplicate receives the order ID. When it reports True, the user
            ' decides whether to queue the order again.
            If frmPrintQue.CheckForDuplicate(g) Then
                Select Case MsgBox("This order is already in the que, add again?", MsgBoxStyle.YesNo, "Duplicate order.")
                    Case MsgBoxResult.No : Exit Sub
                End Select
            End If

            ' Inserts a new queue ID, the order ID, a title such as "Customer - C3, 2010", the
            ' current time, the customer, the location and the order label. A bad Guid or a failed
            ' insert lands in the Catch below.
            frmPrintQue.TblPrintQueTableAdapter.Insert(Guid.NewGuid, g, lbCustomers.Text & " - " & lvOrders.SelectedItems(0).Text, Now, lbCustomers.Text, txtLocation.Text, lvOrders.SelectedItems(0).Text)
        Catch ex As Exception
            MsgBox("Error adding order to que: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
#End Region

End Class

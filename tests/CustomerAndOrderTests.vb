Public Class CustomerAndOrderTests
    Inherits ProgramTest

    <Test>
    Public Sub ACustomerSavedInCustomerManagementIsListedForOrdersUntilMadeInactive()
        Dim screen As New frmCustManagement()
        screen.Show()
        screen.cmdAdd.PerformClick()
        screen.txtName.Text = "Ann"
        screen.txtPhone1.Text = "5551234567"
        screen.cmdAdd.PerformClick()
        screen.txtName.Text = "Bob"
        screen.chkActive.Checked = False
        screen.cmdSave.PerformClick()

        Dim active As New datafileDataSet.tblCustomerInfoDataTable
        Call New datafileDataSetTableAdapters.tblCustomerInfoTableAdapter().FillActiveCustomers(active, True)
        Assert.That(active.Count, [Is].EqualTo(1))
        Assert.That(active(0).clmCustomerName, [Is].EqualTo("Ann"))
        Assert.That(active(0).clmCustomerPhone1, [Is].EqualTo("5551234567"))

        Dim reopened As New frmCustManagement()
        reopened.Show()
        Assert.That(reopened.lbCustomers.Items.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub OrdersAreListedForTheChosenCustomerAndYearWithinTheDemoLimit()
        Dim ann As Guid = AddCustomer("Ann")
        AddCustomer("Bob")
        AddOrder(ann, "1", "2009")
        Dim screen As frmOrderManagement = Forms.frmOrderManagement
        screen.Show()
        Assert.That(screen.lbCustomers.SelectedValue, [Is].EqualTo(ann), "the first customer shown is the one orders are added for")
        screen.dlCampaign.Text = "3"
        screen.cmdAddOrder.PerformClick()
        Assert.That(Answering(DialogResult.No, Sub() screen.cmdAddOrder.PerformClick()).Count, [Is].EqualTo(1), "asks before a duplicate campaign")
        screen.dlCampaign.Text = "4"
        screen.cmdAddOrder.PerformClick()
        Dim year As String = Date.Today.Year.ToString
        Assert.That(screen.lvOrders.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"C3, " & year, "C4, " & year}))

        Dim refused = Answering(DialogResult.OK, Sub() screen.cmdAddOrder.PerformClick())
        Assert.That(refused.Single, Does.Contain("order limit"))
        Assert.That(screen.lvOrders.Items.Count, [Is].EqualTo(2))

        screen.dlYear.Text = "2009"
        Assert.That(screen.lvOrders.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"C1, 2009"}))
        screen.lbCustomers.SelectedIndex = 1
        Assert.That(screen.lvOrders.Items.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub DeletingAnOrderLeavesNoneOfItsRows()
        Dim ann As Guid = AddCustomer("Ann")
        Dim order As Guid = AddOrder(ann, "3", Date.Today.Year.ToString, "$10.00")
        Dim kept As Guid = AddOrder(ann, "4", Date.Today.Year.ToString, "$12.00")
        Call New datafileDataSetTableAdapters.tblOrderDataTableAdapter().Insert(Guid.NewGuid, order, "123-456", "Soap", "$10.00", "4", True, "1", "$10.00")
        Dim notes As New datafileDataSet.tblOrderNotesDataTable
        notes.AddtblOrderNotesRow(Guid.NewGuid, order, "note")
        Call New datafileDataSetTableAdapters.tblOrderNotesTableAdapter().Update(notes)
        Call New datafileDataSetTableAdapters.tblPrintQueTableAdapter().Insert(Guid.NewGuid, order, "Ann - C3", Now, "Ann", "", "C3")

        Dim screen As frmOrderManagement = Forms.frmOrderManagement
        screen.Show()
        screen.lvOrders.Items(0).Selected = True
        Answering(DialogResult.Yes, Sub() screen.cmdDelete.PerformClick())

        Dim ds As New datafileDataSet
        Assert.That(New datafileDataSetTableAdapters.tblOrderDataTableAdapter().Fill(ds.tblOrderData, order), [Is].EqualTo(0))
        Assert.That(New datafileDataSetTableAdapters.tblOrderNotesTableAdapter().Fill(ds.tblOrderNotes, order), [Is].EqualTo(0))
        Assert.That(New datafileDataSetTableAdapters.tblOrderTotalTableAdapter().Fill(ds.tblOrderTotal, order), [Is].EqualTo(0))
        Assert.That(New datafileDataSetTableAdapters.tblPrintQueTableAdapter().Fill(ds.tblPrintQue), [Is].EqualTo(0))
        Assert.That(New datafileDataSetTableAdapters.tblOrderTotalTableAdapter().Fill(ds.tblOrderTotal, kept), [Is].EqualTo(1))
        Assert.That(screen.lvOrders.Items.Cast(Of ListViewItem).Select(Function(i) i.Name), [Is].EqualTo({kept.ToString}))
    End Sub

    <Test>
    Public Sub TheSalesCalculatorSumsOnlyTheChosenYear()
        Dim ann As Guid = AddCustomer("Ann")
        AddOrder(ann, "1", "2010", "$10.00")
        AddOrder(ann, "2", "2010", "$5.50")
        AddOrder(ann, "1", "2011", "$99.00")
        AddOrder(ann, "3", "2010")
        Dim screen As New frmSalesCalc()
        screen.Show()
        screen.dlYear.Text = "2010"
        Assert.That(screen.dgEarnings.Rows.Count, [Is].EqualTo(2))
        Assert.That(screen.txtYTDTotal.Text, [Is].EqualTo("$15.50"))
        Assert.That(screen.txtYTDSubTotal.Text, [Is].EqualTo("$15.50"))
    End Sub
    <Test>
    Public Sub ThePrintQueTakesAnOrderOnceUnlessToldAgainAndEmptiesForGood()
        Dim ann As Guid = AddCustomer("Ann")
        AddOrder(ann, "3", Date.Today.Year.ToString)
        AddOrder(ann, "4", Date.Today.Year.ToString)
        Dim screen As frmOrderManagement = Forms.frmOrderManagement
        screen.Show()
        screen.lvOrders.Items(0).Selected = True
        screen.cmdAddToPrintQue.PerformClick()
        Assert.That(Answering(DialogResult.No, Sub() screen.cmdAddToPrintQue.PerformClick()).Single, Does.Contain("already in the que"))
        screen.lvOrders.Items(1).Selected = True
        screen.cmdAddToPrintQue.PerformClick()

        Dim queue As frmPrintQue = Forms.frmPrintQue
        queue.Show()
        Assert.That(queue.dgOrders.Rows.Count, [Is].EqualTo(2))
        queue.cmdRemoveSelected.PerformClick()
        Assert.That(queue.dgOrders.Rows.Count, [Is].EqualTo(1))
        Answering(DialogResult.Yes, Sub() queue.cmdClearQue.PerformClick())
        queue.Close()
        Assert.That(Forms.frmPrintQue.dgOrders.Rows.Count, [Is].EqualTo(0), "stays empty when opened again")
    End Sub
End Class

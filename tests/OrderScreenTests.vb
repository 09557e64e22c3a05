Public Class OrderScreenTests
    Inherits ProgramTest

    Private order As Guid

    ''' <summary>Opens the order as Order Management does, and answers the demo message.</summary>
    Private Function OpenOrder() As frmSalesManagement
        Dim screen As frmSalesManagement = Forms.frmSalesManagement
        Answering(DialogResult.OK, Sub()
                                       screen.Show()
                                       screen.LoadSettings("Ann", "Ann's town", order.ToString, "C3, 2026")
                                   End Sub)
        Return screen
    End Function

    Private Shared Function Line(ByVal screen As frmSalesManagement, ByVal index As Integer) As ucProductLineItem
        Return CType(screen.flpLineItems.Controls(index), ucProductLineItem)
    End Function

    ''' <summary>Types a line as a user does, leaving each box for the next.</summary>
    Private Shared Sub TypeLine(ByVal item As ucProductLineItem, ByVal productID As String, ByVal description As String, ByVal price As String, ByVal quantity As String)
        item.txtProdID.Focus()
        item.txtProdID.Text = productID
        item.txtDescription.Focus()
        item.txtDescription.Text = description
        item.txtPrice.Focus()
        item.txtPrice.Text = price
        item.txtQuantity.Focus()
        item.txtQuantity.Text = quantity
        item.txtPage.Focus()
        Pump(100)
    End Sub

    <SetUp>
    Public Sub NewOrder()
        Settings.dTaxRate = 8
        Settings.dOrderProcessingFee = 0.75
        Settings.sDefaultNote = "Call first"
        Settings.bAutoLookupDescriptions = False
        order = AddOrder(AddCustomer("Ann"), "3", "2026")
    End Sub

    <Test>
    Public Sub AnOrderSavedAndOpenedAgainShowsItsLinesNoteAndTotals()
        Dim screen As frmSalesManagement = OpenOrder()
        Assert.That(screen.txtCampaign.Text, [Is].EqualTo("C3, 2026"))
        Assert.That(screen.dgNotes.Rows(0).Cells(0).Value, [Is].EqualTo("Call first"))
        Assert.That(screen.flpLineItems.Controls.Count, [Is].EqualTo(1))

        TypeLine(Line(screen, 0), "123456", "Lipstick", "10", "2")
        Assert.That(Line(screen, 0).txtProdID.Text, [Is].EqualTo("123-456"))
        Assert.That(Line(screen, 0).txtTotal.Text, [Is].EqualTo("$20.00"))
        TypeLine(Line(screen, 1), "654321", "Coupon", "(5)", "1")
        Assert.That(Line(screen, 1).txtTotal.Text, [Is].EqualTo("($5.00)"))
        Assert.That({screen.txtSubTotal.Text, screen.txtTax.Text, screen.txtGrandTotal.Text}, [Is].EqualTo({"$15.00", "$1.20", "$16.95"}))
        screen.cmdSaveOrder.PerformClick()
        screen.Close()

        Dim again As frmSalesManagement = OpenOrder()
        Assert.That(again.flpLineItems.Controls.Count, [Is].EqualTo(3))
        Assert.That({Line(again, 0).txtProdID.Text, Line(again, 0).txtDescription.Text, Line(again, 0).txtPrice.Text, Line(again, 0).txtQuantity.Text, Line(again, 0).txtTotal.Text}, [Is].EqualTo({"123-456", "Lipstick", "$10.00", "2", "$20.00"}))
        Assert.That(Line(again, 1).txtTotal.Text, [Is].EqualTo("($5.00)"))
        Assert.That(again.dgNotes.Rows(0).Cells(0).Value, [Is].EqualTo("Call first"))
        Assert.That({again.txtSubTotal.Text, again.txtTax.Text, again.txtOrderProcessingFee.Text, again.txtGrandTotal.Text}, [Is].EqualTo({"$15.00", "$1.20", "$0.75", "$16.95"}))

        Dim stored As New datafileDataSet.tblProductsDataTable
        Call New datafileDataSetTableAdapters.tblProductsTableAdapter().FillBy(stored, "123-456")
        Assert.That(stored(0).clmProductDescription, [Is].EqualTo("Lipstick"))
    End Sub

    <Test>
    Public Sub TotalsTakeNegativeLinesOffAndTaxOnlyTaxedLines()
        Dim screen As frmSalesManagement = OpenOrder()
        TypeLine(Line(screen, 0), "123456", "Lipstick", "10", "1")
        TypeLine(Line(screen, 1), "654321", "Coupon", "(2.50)", "2")
        Assert.That({screen.txtSubTotal.Text, screen.txtTax.Text}, [Is].EqualTo({"$5.00", "$0.40"}))
        Line(screen, 0).chkTax.Checked = False
        Assert.That({screen.txtTax.Text, screen.txtGrandTotal.Text}, [Is].EqualTo({"($0.40)", "$5.35"}))
    End Sub
    ''' <summary>Makes the database refuse a change to the order lines, as a locked one does.</summary>
    Private Shared Sub Refuse(ByVal trigger As String)
        Dim connection As New SqlServerCe.SqlCeConnection(Settings.datafileCS)
        connection.Open()
        Call New SqlServerCe.SqlCeCommand("DROP TRIGGER IF EXISTS refuse; CREATE TRIGGER refuse " & trigger & " BEGIN SELECT RAISE(ABORT, 'refused'); END", connection).ExecuteNonQuery()
        connection.Close()
    End Sub

    <Test>
    Public Sub ASaveThatFailsIsReportedAndKeepsTheOrderOpen()
        Settings.bCloseOnSave = True
        Call New datafileDataSetTableAdapters.tblOrderDataTableAdapter().Insert(Guid.NewGuid, order, "123-456", "Lipstick", "$10.00", "", True, "1", "$10.00")
        Dim screen As frmSalesManagement = OpenOrder()
        Refuse("BEFORE DELETE ON tblOrderData")
        Assert.That(Answering(DialogResult.OK, Sub() screen.cmdSaveOrder.PerformClick()).Single, Does.Contain("could not be saved"))
        Assert.That(screen.Visible, [Is].True, "the old lines could not be removed")

        Refuse("BEFORE INSERT ON tblOrderData WHEN NEW.clmProductID = '654-321'")
        TypeLine(Line(screen, 1), "654321", "Soap", "2", "1")
        Assert.That(Answering(DialogResult.OK, Sub() screen.cmdSaveOrder.PerformClick()).Single, Does.Contain("654-321"))
        Assert.That(screen.Visible, [Is].True, "a line could not be written")
    End Sub

    <Test>
    Public Sub SaveQueuesTheOrderOnceAndClosesAndClosingAsksWhenSetTo()
        Settings.bAddToQueOnSave = True
        Settings.bCloseOnSave = True
        For Each time As Integer In {1, 2}
            Dim screen As frmSalesManagement = OpenOrder()
            screen.cmdSaveOrder.PerformClick()
            Assert.That(screen.IsDisposed, [Is].True, "Save closes the order")
        Next
        Dim queue As New datafileDataSet.tblPrintQueDataTable
        Assert.That(New datafileDataSetTableAdapters.tblPrintQueTableAdapter().Fill(queue), [Is].EqualTo(1))

        Settings.bPromptOnClose = True
        Dim asked As frmSalesManagement = OpenOrder()
        Assert.That(Answering(DialogResult.No, Sub() asked.Close()).Single, Does.Contain("Are you sure you want to close?"))
        Assert.That(asked.Visible, [Is].True, "No keeps the order open")
    End Sub
End Class

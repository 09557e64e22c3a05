Imports System.Net

Public Class LookupTests
    Inherits ProgramTest

    <Test>
    Public Sub ProductPagesGiveTheDescriptionAndPriceOrNone()
        Dim item As New ucProductLineItem()
        Dim found As String = SearchSite.Page("123-456")
        Assert.That({item.GetProdDesc(found), item.GetProdPrice(found)}, [Is].EqualTo({"Matte Lipstick, Ruby Red", "$5.99"}))
        Dim sale As String = SearchSite.Page("345678")
        Assert.That({item.GetProdDesc(sale), item.GetProdPrice(sale)}, [Is].EqualTo({"Lavender Body Lotion 200 ml", "$4.00"}))
        Dim none As String = SearchSite.Page("999-999")
        Assert.That({item.GetProdDesc(none), item.GetProdPrice(none)}, [Is].EqualTo({"{none}", ""}))
        Dim blank As String = "<p><a href=""p"" style=""color:#666666;"">  </a><span class=""itm_desc_red"">  </span></p>"
        Assert.That({item.GetProdDesc(blank), item.GetProdPrice(blank)}, [Is].EqualTo({"", ""}))
    End Sub

    <Test>
    Public Sub AProductIDNotStoredIsLookedUpOnTheSiteAndStored()
        ' The search site stand-in on a free loopback port, reached as the HTTP proxy.
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Dim site As New Threading.Thread(Sub() SearchSite.Serve(listener)) With {.IsBackground = True}
        site.Start()
        Pump(100)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)

        Settings.bAutoLookupDescriptions = True
        Dim order As Guid = AddOrder(AddCustomer("Ann"), "3", "2026")
        Dim screen As frmSalesManagement = Forms.frmSalesManagement
        Answering(DialogResult.OK, Sub()
                                       screen.Show()
                                       screen.LoadSettings("Ann", "", order.ToString, "C3, 2026")
                                   End Sub)
        Dim item As ucProductLineItem = CType(screen.flpLineItems.Controls(0), ucProductLineItem)
        Dim shown = Answering(DialogResult.OK, Sub()
                                                   item.txtProdID.Focus()
                                                   item.txtProdID.Text = "345678"
                                                   item.txtPage.Focus()
                                                   Dim until As Date = Now.AddSeconds(10)
                                                   Do While item.txtDescription.Text = "" AndAlso Now < until
                                                       Pump(100)
                                                   Loop
                                               End Sub)
        Assert.That(shown, [Is].Empty)
        Assert.That({item.txtProdID.Text, item.txtDescription.Text, item.txtPrice.Text, item.txtQuantity.Text, item.txtTotal.Text}, [Is].EqualTo({"345-678", "Lavender Body Lotion 200 ml", "$4.00", "1", "$4.00"}))
        Assert.That(item.pbProgress.Visible, [Is].False)

        Dim stored As New datafileDataSet.tblProductsDataTable
        Call New datafileDataSetTableAdapters.tblProductsTableAdapter().FillBy(stored, "345-678")
        Assert.That(stored(0).clmProductDescription, [Is].EqualTo("Lavender Body Lotion 200 ml"))
        Assert.That(stored(0).clmProductCost, [Is].EqualTo("$4.00"))
    End Sub
End Class

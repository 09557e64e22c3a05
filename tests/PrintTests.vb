Imports System.Drawing
Imports System.Drawing.Printing

Public Class PrintTests
    Inherits ProgramTest

    ''' <summary>
    ''' Prints the queue as Print does, choosing the paper in Print Options and answering the
    ''' questions that follow, to a preview instead of a printer.
    ''' </summary>
    Private Function PrintQueue(ByVal paper As String, ByVal clearAnswer As DialogResult, ByRef shown As List(Of String)) As List(Of String)
        Dim queue As frmPrintQue = Forms.frmPrintQue
        queue.Show()
        Pump()
        Dim preview As New PreviewPrintController
        Dim document As PrintDocument = queue.prntDocument
        document.PrintController = preview

        ' Each page draws the order the preview holds once its PrintPage handler has loaded it,
        ' before the queue moves on to the next order.
        Dim pages As New List(Of String)
        Dim loaded As String = "", drawn As String = "", drawing As Boolean = False
        queue.prntDocument = Nothing
        AddHandler document.PrintPage, Sub()
                                           drawing = True
                                           drawn = loaded
                                       End Sub
        queue.prntDocument = document
        AddHandler document.PrintPage, Sub() pages.Add(drawn)
        AddHandler queue.TblPrintQueBindingSource.PositionChanged, Sub() drawing = False
        AddHandler queue.UcPreviewOrder1.DatafileDataSet.tblOrderTotal.RowChanged,
            Sub(sender, e)
                loaded = queue.UcPreviewOrder1.txtName.Text & " " & queue.UcPreviewOrder1.txtCampaign.Text & " " & queue.UcPreviewOrder1.DatafileDataSet.tblOrderData.Count & " " & e.Row("clmTotal").ToString
                If drawing Then drawn = loaded
            End Sub

        Dim options As New Timer With {.Interval = 50}
        AddHandler options.Tick, Sub()
                                     If Forms.frmPrintOptions.Visible Then
                                         Forms.frmPrintOptions.dlPaperType.Text = paper
                                         Forms.frmPrintOptions.cmdAccept.PerformClick()
                                     End If
                                 End Sub
        options.Start()
        shown = Answering(clearAnswer, Sub() queue.cmdPrint.PerformClick())
        options.Stop()
        Assert.That(preview.GetPreviewPageInfo().Length, [Is].EqualTo(pages.Count))
        For Each page As PreviewPageInfo In preview.GetPreviewPageInfo()
            Assert.That(Inked(CType(page.Image, Bitmap)), "every page has print on it")
        Next
        Return pages
    End Function

    Private Shared Function Inked(ByVal page As Bitmap) As Boolean
        For x As Integer = 0 To page.Width - 1 Step 2
            For y As Integer = 0 To page.Height - 1 Step 2
                If page.GetPixel(x, y).GetBrightness < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <TestCase("3x5 Index Cards")>
    <TestCase("8.5x11 Plain White Paper")>
    Public Sub AQueueOfTwoOrdersPrintsBothWithTheirLinesAndTotals(ByVal paper As String)
        QueueOrder("Ann", "3", {"Lipstick"}, "$10.00")
        ' An order queued without being opened on the order screen has no note.
        QueueOrder("Bob", "4", {"Soap", "Lotion"}, "$20.00", withNote:=False)
        Dim shown As List(Of String) = Nothing
        Dim pages = PrintQueue(paper, DialogResult.No, shown)
        Assert.That(pages, [Is].EqualTo({"Ann C3, 2026 1 $10.00", "Bob C4, 2026 2 $20.00"}))
        Assert.That(shown.Last, Does.Contain("Clear que?"))
        Assert.That(Forms.frmPrintQue.dgOrders.Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub AnOrderTooLongForOneCardGoesOnToASecondPageAndYesClearsTheQueue()
        Dim longText As String = New String("x"c, 200)
        QueueOrder("Ann", "3", {longText, longText, longText})
        Dim shown As List(Of String) = Nothing
        Dim pages = PrintQueue("3x5 Index Cards", DialogResult.Yes, shown)
        Assert.That(pages, [Is].EqualTo({"Ann C3, 2026 3 $10.00", "Ann C3, 2026 3 $10.00"}))
        Assert.That(Forms.frmPrintQue.dgOrders.Rows.Count, [Is].EqualTo(0))
        Dim table As New datafileDataSet.tblPrintQueDataTable
        Assert.That(New datafileDataSetTableAdapters.tblPrintQueTableAdapter().Fill(table), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub PrintOptionsOffersThePrinterLastPrintedTo()
        Assert.That(PrinterSettings.InstalledPrinters.Count, [Is].GreaterThan(1), "the README's two printers")
        Dim first As String = PrinterSettings.InstalledPrinters(0)
        Forms.frmPrintQue.prntDocument.PrinterSettings.PrinterName = first
        Forms.frmPrintOptions.Show()
        Assert.That(Forms.frmPrintOptions.dlPrinter.Text, [Is].EqualTo(first))
    End Sub

    <Test>
    Public Sub WithNoQueuedOrderPrintSaysThereIsNothingToPrint()
        Forms.frmPrintQue.Show()
        Dim shown = Answering(DialogResult.OK, Sub() Forms.frmPrintQue.cmdPrint.PerformClick())
        Assert.That(shown.Single, Does.Contain("Nothing to print!"))
    End Sub
End Class

' Lists the print queue table in a grid, removes one queued order or clears them all, and prints
' every queued order through a PrintDocument. The table adapter fills the data set behind
' TblPrintQueBindingSource, which feeds dgOrders. Selecting a row loads that order into
' UcPreviewOrder1. The page handler reads names, items, notes and totals from that preview
' control, not from the data set. The three index fields carry printing state from one PrintPage
' call to the next, so cmdPrint_Click must reset them and move to the first row before Print
' starts.
Imports System.Drawing.Printing

Public Class frmPrintQue
    ''' <summary>
    ''' Row of dgOrders holding the order now being printed; it steps forward by one each time an
    ''' order finishes.
    ''' </summary>
    Dim iDGIndex As Integer = 0
    ''' <summary>
    ''' Order index whose preview was last in use; PrintPage compares it with iDGIndex to decide
    ''' whether the preview must be reloaded.
    ''' </summary>
    Dim iDGLastIndex As Integer = 0
    ''' <summary>
    ''' Next item row of the preview grid to print; it keeps its value across pages when one order
    ''' spills onto a second page.
    ''' </summary>
    Dim iDGRowIndex As Integer = 0

    Private Sub frmPrintQue_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the queue brings the main menu back into view.
        frmMainMenu.Show()
    End Sub
    Private Sub frmPrintQue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every queued row; the other handlers run this Fill again after changes so the grid
        ' matches the table.
        Me.TblPrintQueTableAdapter.Fill(Me.DatafileDataSet.tblPrintQue)

    End Sub
    ''' <summary>
    ''' Filters the queue table to rows carrying the given GUID and reports whether any exist. Every
    ''' path reloads the full queue afterwards, and an exception counts as no duplicate.
    ''' </summary>
    Public Function CheckForDuplicate(ByVal gGUID As Guid) As Boolean
        Try

            TblPrintQueTableAdapter.FillBy(Me.DatafileDataSet.tblPrintQue, gGUID)

            ' The binding source count reflects the filtered table, so it is the number of
            ' matching rows.
            If TblPrintQueBindingSource.Count <= 0 Then
                TblPrintQueTableAdapter.Fill(Me.DatafileDataSet.tblPrintQue)
                Return False
            Else
                ' The full queue is reloaded here too, so the grid does not stay filtered.
                TblPrintQueTableAdapter.Fill(Me.DatafileDataSet.tblPrintQue)
                If TblPrintQueBindingSource.Count > 0 Then Return True
            End If

        Catch ex As Exception
            TblPrintQueTableAdapter.Fill(Me.DatafileDataSet.tblPrintQue)
            Return False
        End Try

        ' Reached only when the filter found rows but the reloaded queue is empty; Nothing
        ' converts to False for a Boolean result.
        TblPrintQueTableAdapter.Fill(Me.DatafileDataSet.tblPrintQue)
        Return Nothing
    End Function
    Private Sub cmdRemoveSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveSelected.Click
        If dgOrders.Rows.Count <= 0 Then Exit Sub 'prevent error from clicking button with no rows in grid

        ' Only a grid row that actually exists is removed.
        If dgOrders.CurrentRow.Index > -1 Then
            Try
                ' RemoveCurrent marks the row under the grid cursor as deleted, and Update then
                ' sends that delete to the database; without Update the row would come back on the
                ' next Fill.
                TblPrintQueBindingSource.RemoveCurrent()
                TblPrintQueTableAdapter.Update(DatafileDataSet.tblPrintQue)
            Catch ex As Exception
                MsgBox("Error removing order from que: " & ex.Message, MsgBoxStyle.Critical, "Error")
            End Try
        End If

        ' Runs after success or failure, so the grid shows what the table holds afterwards.
        TblPrintQueTableAdapter.Fill(Me.DatafileDataSet.tblPrintQue)
    End Sub
    Private Sub cmdClearQue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearQue.Click
        ClearQue(True)
    End Sub
    ''' <summary>
    ''' With prompt False the confirmation is skipped; printing uses this after asking its own
    ''' question.
    ''' </summary>
    Private Sub ClearQue(ByVal prompt As Boolean)
        If prompt = True Then
            If MsgBox("Are you sure you want to clear the entire que?", MsgBoxStyle.YesNo, "Clear?") = MsgBoxResult.No Then Exit Sub
        End If

        Try
            ' Each RemoveCurrent drops the row at the current position and the count falls by one,
            ' so the loop ends at zero; a single Update then sends all the deletes together.
            While TblPrintQueBindingSource.Count > 0
                TblPrintQueBindingSource.RemoveCurrent()
            End While
            TblPrintQueTableAdapter.Update(DatafileDataSet.tblPrintQue)
        Catch ex As Exception
            MsgBox("Error clearing orders from que: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        If dgOrders.Rows.Count <= 0 Then
            MsgBox("Nothing to print!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Nothing to print!")
            Exit Sub
        End If

        ' The printer and paper chosen in frmPrintOptions are read here and again on every page,
        ' so that dialog must keep its values until printing ends.
        If frmPrintOptions.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Print order
            prntDocument.PrinterSettings.PrinterName = frmPrintOptions.dlPrinter.Text

            ' PaperSize takes hundredths of an inch, so 300 by 500 is a 3 by 5 inch card. Printed
            ' in landscape, its across-the-page width is the 500 side.
            If frmPrintOptions.dlPaperType.Text.Contains("3x5") = True Then
                prntDocument.DefaultPageSettings.PaperSize = New PaperSize("Index Card", 300, 500)
                prntDocument.DefaultPageSettings.Margins.Left = 10
                prntDocument.DefaultPageSettings.Margins.Top = 10
                prntDocument.DefaultPageSettings.Margins.Right = 10
                prntDocument.DefaultPageSettings.Margins.Bottom = 10
                prntDocument.DefaultPageSettings.Landscape = True
            Else
                ' 850 by 1100 hundredths of an inch gives an 8.5 by 11 inch portrait page.
                prntDocument.DefaultPageSettings.PaperSize = New PaperSize("P Paper", 850, 1100)
                prntDocument.DefaultPageSettings.Margins.Left = 10
                prntDocument.DefaultPageSettings.Margins.Top = 10
                prntDocument.DefaultPageSettings.Margins.Right = 10
                prntDocument.DefaultPageSettings.Margins.Bottom = 10
                prntDocument.DefaultPageSettings.Landscape = False
            End If

            ' Printing always starts from the first order and its first item row.
            iDGIndex = 0
            iDGRowIndex = 0
            iDGLastIndex = 0
            TblPrintQueBindingSource.MoveFirst()
            ' Print raises PrintPage once per page for as long as the handler sets HasMorePages,
            ' then returns.
            prntDocument.Print()
            TblPrintQueBindingSource.MoveFirst()
            ' The follow-up clear uses no second confirmation, because this question already
            ' asked.
            If MsgBox("Clear que?", MsgBoxStyle.YesNo, "Clear?") = MsgBoxResult.Yes Then ClearQue(False)
        End If
    End Sub
    ''' <summary>
    ''' Each call draws one page for the order at iDGIndex, starting from item iDGRowIndex. An order
    ''' too long for one page continues on the next page, and each new order starts on a fresh page.
    ''' </summary>
    Private Sub prntDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles prntDocument.PrintPage
        Const lineHeight As Single = 10
        Const increment As Integer = 10
        'yPos is the vertical position of the next line
        'lineHeight is the spacing between lines
        'increment is the height of each wrapped description line

        Dim yPos As Single = 10
        ' Every vertical position on the card is offset by this value, which is derived from the
        ' printable area's right edge minus the paper width; a printer that reports no printable
        ' area gives no offset, which would otherwise push the whole card off the page.
        Dim topMargin As Single = If(prntDocument.DefaultPageSettings.PrintableArea.IsEmpty, 0, prntDocument.DefaultPageSettings.PrintableArea.Right - prntDocument.DefaultPageSettings.PaperSize.Width)
        Dim drawFont As New Font("Courier New", 8)

        ' Highlights the order being printed in the queue grid.
        dgOrders.Rows(iDGIndex).Selected = True
        ' On the first page both indexes are 0 and the preview already shown is used. After the
        ' order advances the indexes differ and the preview is reloaded from the current grid row.
        If iDGLastIndex <> iDGIndex Then LoadPreview()

        ' Picks the layout from the same paper choice that set the page size.
        If frmPrintOptions.dlPaperType.Text.Contains("3x5") = True Then
            'Index card, landscape mode

            yPos += topMargin 'Adjust for margin
            yPos += 5


            'Print name, campaign and location

            e.Graphics.DrawString("Name: " & UcPreviewOrder1.txtName.Text, drawFont, Brushes.Black, 5, yPos)
            ' In landscape the horizontal extent is PaperSize.Height, so the campaign is
            ' right-aligned 45 units in from that edge.
            e.Graphics.DrawString("Campaign: " & UcPreviewOrder1.txtCampaign.Text, drawFont, Brushes.Black, e.PageSettings.PaperSize.Height - e.Graphics.MeasureString("Campaign: " & UcPreviewOrder1.txtCampaign.Text, drawFont).Width - 45, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Location: " & UcPreviewOrder1.txtLocation.Text, drawFont, Brushes.Black, 5, yPos)
            yPos += lineHeight

            yPos += 3
            e.Graphics.DrawLine(Pens.Black, 5, yPos, e.PageSettings.PaperSize.Height - 5, yPos)
            yPos += 3

            yPos += 5

            'print headers
            e.Graphics.DrawString("Pg  Prod ID              Description            Price    X   Total", drawFont, Brushes.Black, 5, yPos)
            yPos += lineHeight

            ' With topMargin 0, yPos here is 56, so maxYPos is 216. A one-line item at 56 + 10k
            ' fits while 66 + 10k <= 216, giving 16 single-line items per card.
            Dim maxYPos As Integer = CInt(yPos + 160)
            Dim lineBreak As Integer
            Dim i As Integer
            Dim Line As String
            Dim numWraps As Integer

            While iDGRowIndex < UcPreviewOrder1.gvItemsPreview.RowCount
                ' The lines the item takes, its own included: 32 characters a line, rounded up, so
                ' a 40-character description takes 2 lines and an empty one takes 1.
                numWraps = CInt(Math.Ceiling(Math.Max(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(4).Value.ToString.Length, 1) / 32)) 'Calculate the number of lines of the item
                If (yPos + (numWraps * increment)) > maxYPos Then Exit While 'if the wrapped lines do not fit on this page, continue on the next page
                '---------------------------------------------
                'print out line items
                'then print wrapped line items

                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(2).Value.ToString, drawFont, Brushes.Black, 3, yPos) 'page
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(3).Value.ToString, drawFont, Brushes.Black, 32, yPos) 'ID Code
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(5).Value.ToString, drawFont, Brushes.Black, 334, yPos) 'Price
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(6).Value.ToString, drawFont, Brushes.Black, 393, yPos) 'X
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(7).Value.ToString, drawFont, Brushes.Black, 424, yPos) 'Total price

                ' The description is cut into 32-character lines. A 70-character one prints 32,
                ' then 32, then the last 6, which is 3 lines and matches numWraps.
                lineBreak = UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(4).Value.ToString.Length 'description
                Line = UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(4).Value.ToString 'description

                While lineBreak > 32
                    e.Graphics.DrawString(Line.Substring(0, 32), drawFont, Brushes.Black, 92, yPos)
                    Line = Line.Remove(0, 32)
                    lineBreak = Line.Length
                    yPos += lineHeight
                End While
                e.Graphics.DrawString(Line, drawFont, Brushes.Black, 92, yPos)
                yPos += lineHeight

                iDGRowIndex += 1
            End While

            'Print bottom line and calculations
            e.Graphics.DrawLine(Pens.Black, 5, topMargin + 223, e.PageSettings.PaperSize.Height - 5, topMargin + 223)
            ' The rule and the totals are placed from topMargin, not from yPos, so they sit in the
            ' same place however many items printed above them.
            yPos = topMargin + 226

            'print notes
            Line = If(UcPreviewOrder1.dgNotes.RowCount > 0, UcPreviewOrder1.dgNotes.Rows(0).Cells(0).Value.ToString, "") 'an order never saved has no note
            ' The note wraps at 32 characters in the left part of the footer.
            i = Line.Length
            While i > 32
                e.Graphics.DrawString(Line.Substring(0, 32), drawFont, Brushes.Black, 5, yPos)
                Line = Line.Remove(0, 32)
                i = Line.Length
                yPos += lineHeight
            End While
            e.Graphics.DrawString(Line, drawFont, Brushes.Black, 5, yPos)


            ' The totals restart at the same height as the note, in the right part of the footer.
            yPos = topMargin + 226
            ' Labels end at 393, because their measured width is subtracted, and the values start
            ' at 400, so the numbers line up in one column.
            e.Graphics.DrawString("Sub Total:", drawFont, Brushes.Black, 393 - e.Graphics.MeasureString("Sub Total:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtSubTotal.Text, drawFont, Brushes.Black, 400, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Tax:", drawFont, Brushes.Black, 393 - e.Graphics.MeasureString("Tax:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtTax.Text, drawFont, Brushes.Black, 400, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Order Processing Fee:", drawFont, Brushes.Black, 393 - e.Graphics.MeasureString("Order Processing Fee:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtOrderProcessingFee.Text, drawFont, Brushes.Black, 400, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Total:", drawFont, Brushes.Black, 393 - e.Graphics.MeasureString("Total:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtGrandTotal.Text, drawFont, Brushes.Black, 400, yPos)
            yPos += lineHeight

            'Print last line

            yPos += lineHeight
            ' The footer line prints only when this setting is on, centred across the landscape
            ' width.
            If My.Settings.bDisplayRep = True Then
                Dim str As String = "ValleVik V.2009 DEMO - www.vendor.example"
                e.Graphics.DrawString(str, drawFont, Brushes.Black, CSng((e.PageSettings.PaperSize.Height / 2) - (e.Graphics.MeasureString(str, drawFont).Width / 2)), yPos)
            End If
        Else
            'Full page, portrait mode

            yPos += lineHeight
            ' The portrait page starts three line heights down, at 40, and unlike the card it adds
            ' no printable-area offset.
            yPos += lineHeight
            yPos += lineHeight


            'Print name, campaign and location

            e.Graphics.DrawString("Name: " & UcPreviewOrder1.txtName.Text, drawFont, Brushes.Black, 5, yPos)
            e.Graphics.DrawString("Campaign: " & UcPreviewOrder1.txtCampaign.Text, drawFont, Brushes.Black, e.PageSettings.PaperSize.Width - e.Graphics.MeasureString("Campaign: " & UcPreviewOrder1.txtCampaign.Text, drawFont).Width - 45, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Location: " & UcPreviewOrder1.txtLocation.Text, drawFont, Brushes.Black, 5, yPos)
            yPos += lineHeight

            yPos += 3
            e.Graphics.DrawLine(Pens.Black, 5, yPos, e.PageSettings.PaperSize.Width - 5, yPos)
            yPos += 3

            yPos += 5

            'print headers
            e.Graphics.DrawString("    Pg  Prod ID                                    Description                                     Price    X   Total", drawFont, Brushes.Black, 5, yPos)
            yPos += lineHeight

            ' Here yPos is 81, so maxYPos is 941. Single-line items fit while 91 + 10k <= 941,
            ' giving 86 per page before the footer rule at 957.
            Dim maxYPos As Integer = CInt(yPos + 860)
            Dim lineBreak As Integer
            Dim i As Integer
            Dim Line As String
            Dim numWraps As Integer

            While iDGRowIndex < UcPreviewOrder1.gvItemsPreview.RowCount
                ' Portrait descriptions wrap at 125 characters; a 300-character one needs
                ' ceil(2.4) = 3 lines, or 30 units.
                numWraps = CInt(Math.Ceiling(Math.Max(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(4).Value.ToString.Length, 1) / 125)) 'Calculate the number of lines of the item
                If (yPos + (numWraps * increment)) > maxYPos Then Exit While 'if the wrapped lines do not fit on this page, continue on the next page
                '---------------------------------------------
                'print out line items
                'then print wrapped line items

                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(2).Value.ToString, drawFont, Brushes.Black, 31, yPos) 'page
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(3).Value.ToString, drawFont, Brushes.Black, 60, yPos) 'ID Code
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(5).Value.ToString, drawFont, Brushes.Black, 685, yPos) 'Price
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(6).Value.ToString, drawFont, Brushes.Black, 744, yPos) 'X
                e.Graphics.DrawString(UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(7).Value.ToString, drawFont, Brushes.Black, 775, yPos) 'Total price

                lineBreak = UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(4).Value.ToString.Length 'description
                Line = UcPreviewOrder1.gvItemsPreview.Rows(iDGRowIndex).Cells(4).Value.ToString 'description

                While lineBreak > 125
                    e.Graphics.DrawString(Line.Substring(0, 125), drawFont, Brushes.Black, 120, yPos)
                    Line = Line.Remove(0, 125)
                    lineBreak = Line.Length
                    yPos += lineHeight
                End While
                e.Graphics.DrawString(Line, drawFont, Brushes.Black, 120, yPos)
                yPos += lineHeight

                iDGRowIndex += 1
            End While

            'Print bottom line and calculations
            e.Graphics.DrawLine(Pens.Black, 5, 957, e.PageSettings.PaperSize.Width - 5, 957)
            ' The footer starts just under the rule at 957, at a fixed height whatever the item
            ' count.
            yPos = 960

            'print notes
            Line = If(UcPreviewOrder1.dgNotes.RowCount > 0, UcPreviewOrder1.dgNotes.Rows(0).Cells(0).Value.ToString, "") 'an order never saved has no note
            i = Line.Length
            ' On the full page the note wraps at 75 characters.
            While i > 75
                e.Graphics.DrawString(Line.Substring(0, 75), drawFont, Brushes.Black, 5, yPos)
                Line = Line.Remove(0, 75)
                i = Line.Length
                yPos += lineHeight
            End While
            e.Graphics.DrawString(Line, drawFont, Brushes.Black, 5, yPos)


            yPos = 960
            ' Same right-aligned label column as on the card, ending at 716, with the values
            ' starting at 723.
            e.Graphics.DrawString("Sub Total:", drawFont, Brushes.Black, 716 - e.Graphics.MeasureString("Sub Total:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtSubTotal.Text, drawFont, Brushes.Black, 723, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Tax:", drawFont, Brushes.Black, 716 - e.Graphics.MeasureString("Tax:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtTax.Text, drawFont, Brushes.Black, 723, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Order Processing Fee:", drawFont, Brushes.Black, 716 - e.Graphics.MeasureString("Order Processing Fee:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtOrderProcessingFee.Text, drawFont, Brushes.Black, 723, yPos)
            yPos += lineHeight
            e.Graphics.DrawString("Total:", drawFont, Brushes.Black, 716 - e.Graphics.MeasureString("Total:", drawFont).Width, yPos)
            e.Graphics.DrawString(UcPreviewOrder1.txtGrandTotal.Text, drawFont, Brushes.Black, 723, yPos)
            yPos += lineHeight

            'Print last line

            yPos += lineHeight
            ' Centred across the portrait width.
            If My.Settings.bDisplayRep = True Then
                Dim str As String = "ValleVik V.2009 DEMO - www.vendor.example"
                e.Graphics.DrawString(str, drawFont, Brushes.Black, CSng((e.PageSettings.PaperSize.Width / 2) - (e.Graphics.MeasureString(str, drawFont).Width / 2)), yPos)
            End If
        End If

        'When there are more pages, configure the next page to also be printed
        If TblPrintQueBindingSource.Position < (TblPrintQueBindingSource.Count - 1) Or iDGRowIndex < UcPreviewOrder1.gvItemsPreview.RowCount Then
            e.HasMorePages = True
            ' The job moves to the next order only once every item of the current order has
            ' printed. Otherwise the next page resumes this order at iDGRowIndex.
            If iDGRowIndex >= UcPreviewOrder1.gvItemsPreview.RowCount Then
                iDGLastIndex = iDGIndex
                ' MoveNext shifts dgOrders.CurrentRow to the next order. That row is the one
                ' LoadPreview reads when the index check on the next page triggers it.
                TblPrintQueBindingSource.MoveNext()
                iDGIndex += 1
                iDGRowIndex = 0
            End If
        End If
        ' The font is created and disposed on every page, so none stays open between PrintPage
        ' calls.
        drawFont.Dispose()
    End Sub
    Private Sub dgOrders_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgOrders.SelectionChanged
        ' Any selection change reloads the preview, including the selection set while printing.
        LoadPreview()
    End Sub
    Private Sub LoadPreview()
        If dgOrders.RowCount > 0 Then
            Try
                ' Passes cell 1 as text plus cells 4 to 6. If reading the current row fails, the
                ' previous preview stays as it was.
                UcPreviewOrder1.LoadSettings(dgOrders.CurrentRow.Cells(1).Value.ToString, CStr(dgOrders.CurrentRow.Cells(4).Value), CStr(dgOrders.CurrentRow.Cells(5).Value), CStr(dgOrders.CurrentRow.Cells(6).Value))
            Catch ex As Exception
                'No data in que
            End Try
        Else
            ' With an empty queue the preview gets a freshly generated GUID and empty strings,
            ' which match no row in the grid.
            UcPreviewOrder1.LoadSettings(Guid.NewGuid.ToString, "", "", "")
        End If
    End Sub

End Class

' Sets defaults when the form loads: the first paper type if none is chosen, then the installed
' printers, selecting the one named on frmPrintQue's print document.
Imports System.Drawing.Printing

Public Class frmPrintOptions

    Private Sub frmPrintOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.dlPaperType.SelectedIndex < 0 Then
            Me.dlPaperType.SelectedIndex = 0
        End If

        PopulatePrinters()

    End Sub

    Private Sub PopulatePrinters()
        Dim sPrinter As String

        Me.dlPrinter.Items.Clear()

        For Each sPrinter In PrinterSettings.InstalledPrinters
            ' Inserting at index 0 lists printers in reverse of their enumeration order.
            Me.dlPrinter.Items.Insert(0, sPrinter)
        Next
        ' The current printer is selected once all are listed, as each insert moves the rest down.
        Me.dlPrinter.SelectedItem = frmPrintQue.prntDocument.PrinterSettings.PrinterName

        If Me.dlPrinter.Items.Count <= 0 Then MsgBox("No installed printers detected!", MsgBoxStyle.Critical, "No printers detected.")
        ' Falls back to the top entry when the document's printer name matches no listed item.
        If Me.dlPrinter.SelectedIndex < 0 And Me.dlPrinter.Items.Count > 0 Then Me.dlPrinter.SelectedIndex = 0

    End Sub


End Class

' Lets the user pick a year, loads that year's earnings rows through the table adapter, then sums
' four money columns of the grid into year-to-date text boxes. Loading the form fills the year
' list, and choosing a year runs the fill-then-total sequence.
Imports System.Data.SqlServerCe
Public Class frmSalesCalc

    Private Sub frmSalesCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call PopulateYears()


    End Sub
    Private Sub PopulateYears()

        dlYear.Items.Clear()

        ' The list runs from 2009 through next year, so in 2024 it holds 2009 to 2025.
        For i As Integer = 2009 To (DateTime.Today.Year + 1)
            dlYear.Items.Add(i.ToString())
        Next
        dlYear.Text = DateTime.Today.Year.ToString()


    End Sub

    Private Sub dlYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dlYear.SelectedIndexChanged
        ' Filling comes first so UpdateEarnings totals the rows just loaded for the chosen year.
        Me.TblEarningsTableAdapter.Fill(Me.DatafileDataSet.tblEarnings, dlYear.Text)
        Call UpdateEarnings()
    End Sub
    Private Sub UpdateEarnings()

        Dim YTDSubTotal As Double = 0
        Dim YTDTax As Double = 0
        Dim YTDPF As Double = 0
        Dim YTDTotal As Double = 0

        For Each row As DataGridViewRow In dgEarnings.Rows
            ' The dollar sign is stripped before parsing, so a cell shown as "$12.50" adds 12.5.
            YTDSubTotal += Double.Parse(row.Cells(2).Value.ToString.Replace("$", ""))
            YTDTax += Double.Parse(row.Cells(3).Value.ToString.Replace("$", ""))
            YTDPF += Double.Parse(row.Cells(4).Value.ToString.Replace("$", ""))
            YTDTotal += Double.Parse(row.Cells(5).Value.ToString.Replace("$", ""))
        Next
        txtYTDSubTotal.Text = FormatCurrency(YTDSubTotal, 2)
        txtYTDTax.Text = FormatCurrency(YTDTax, 2)
        txtYTDOrderPF.Text = FormatCurrency(YTDPF, 2)
        txtYTDTotal.Text = FormatCurrency(YTDTotal, 2)

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class

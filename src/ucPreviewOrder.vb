''' <summary>
''' Shows a preview of one order: LoadSettings puts the given name, location and campaign into text
''' boxes and fills the dataset's order data, notes and total tables for that order's Guid.
''' </summary>
Public Class ucPreviewOrder
    Private Sub ucPreviewOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each notes row is as tall as the whole grid, so one note fills the visible area.
        dgNotes.RowTemplate.Height = dgNotes.Height
    End Sub
    Public Sub LoadSettings(ByVal orderID As String, ByVal nm As String, ByVal lc As String, ByVal cp As String)
        'here we will load our preview
        Dim gOrderID As New Guid(orderID)

        ' The Guid parse runs first, so a malformed orderID throws before any text box or table is
        ' changed.
        txtName.Text = nm
        txtLocation.Text = lc
        txtCampaign.Text = cp
        Me.TblOrderDataTableAdapter.Fill(Me.DatafileDataSet.tblOrderData, gOrderID)
        Me.TblOrderNotesTableAdapter.Fill(Me.DatafileDataSet.tblOrderNotes, gOrderID)
        Me.TblOrderTotalTableAdapter.Fill(Me.DatafileDataSet.tblOrderTotal, gOrderID)
    End Sub
    Public Sub ClearAll()
    End Sub
End Class

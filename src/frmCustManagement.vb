Public Class frmCustManagement

    Private Sub frmCustManagement_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form returns to the main menu.
        frmMainMenu.Show()
    End Sub

    Private Sub frmCustManagement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every customer, active or not, by name. Unticking Active takes one off Order Management.
        Me.TblCustomerInfoTableAdapter.Fill(Me.DatafileDataSet.tblCustomerInfo)
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' A new customer gets its key and starts out active; Save writes it.
        Me.TblCustomerInfoBindingSource.EndEdit()
        Dim row As datafileDataSet.tblCustomerInfoRow = Me.DatafileDataSet.tblCustomerInfo.AddtblCustomerInfoRow(Guid.NewGuid, "", "", "", "", "", "", "", "", "", True, "")
        Me.TblCustomerInfoBindingSource.Position = Me.TblCustomerInfoBindingSource.Find("clmGUID", row.clmGUID)
        txtName.Focus()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Me.TblCustomerInfoBindingSource.EndEdit()
        Try
            Me.TblCustomerInfoTableAdapter.Update(Me.DatafileDataSet.tblCustomerInfo)
        Catch ex As Exception
            MsgBox("An error occured saving the customers: " & ex.Message, MsgBoxStyle.Critical, "Error!")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub txtPhone1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhone1.Leave
        Call FormatPhone(txtPhone1)
    End Sub

    Private Sub txtPhone2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPhone2.Leave
        Call FormatPhone(txtPhone2)
    End Sub
End Class

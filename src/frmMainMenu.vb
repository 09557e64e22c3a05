Public Class frmMainMenu

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Application.Exit()
    End Sub

    Private Sub cmdCustomerManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomerManagement.Click
        ' Each management screen replaces the menu: the next form is shown before this one closes.
        frmCustManagement.Show()
        Me.Close()
    End Sub

    Private Sub cmdOrderManagement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrderManagement.Click
        frmOrderManagement.Show()
        Me.Close()
    End Sub

    Private Sub cmdPrintQue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintQue.Click
        frmPrintQue.Show()
        Me.Close()
    End Sub

    Private Sub cmdOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptions.Click
        ' Modal; the menu stays open until Options closes.
        frmOptions.ShowDialog()
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Try
            ' Opens the page from the executable's folder with its associated program; failures
            ' are shown below instead of escaping the handler.
            Process.Start(My.Application.Info.DirectoryPath & "\Help\Help_Main.htm")
        Catch ex As Exception
            MsgBox("Error launching help.  Message: " & ex.Message, MsgBoxStyle.Critical, "Error!")
        End Try
    End Sub

    ''' <summary>
    ''' Modal and owned by the menu.
    ''' </summary>
    Private Sub cmdSalesCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalesCalc.Click
        frmSalesCalc.ShowDialog(Me)
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        MsgBox("Updates are not available in the demo version.  Upgrade today for full access!", MsgBoxStyle.Information, "Upgrade")
    End Sub
End Class

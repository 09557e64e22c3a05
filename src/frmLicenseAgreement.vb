Public Class frmLicenseAgreement

    ''' <summary>
    ''' Caption follows the checkbox, so the same button either accepts or exits.
    ''' </summary>
    Private Sub chkAgree_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAgree.CheckedChanged
        If chkAgree.Checked Then
            cmdExitStart.Text = "Accept"
        Else
            cmdExitStart.Text = "Exit"
        End If

    End Sub

    Private Sub cmdExitStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExitStart.Click
        ' Saved before branching, so a decline is stored too.
        My.Settings.bAgreedToLicense = chkAgree.Checked
        My.Settings.Save()
        If My.Settings.bAgreedToLicense = True Then
            frmMainMenu.Show()
            Me.Close()
        Else
            MsgBox("To use this application you must agree to the license terms. Exiting!", MsgBoxStyle.Critical, "Exiting")
            Application.Exit()
        End If

    End Sub


End Class

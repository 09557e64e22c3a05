''' <summary>
''' Shows a splash window while a timer counts up to five ticks, then opens either the main menu or
''' the license agreement, depending on a saved setting, and closes itself. On load it puts the
''' version from dMyVersion in the title. If a pending acupdate.new sits beside the program, it also
''' replaces acupdate.exe with it.
''' </summary>
Public Class frmSplash
    Dim iLoadCounter As Integer = 0

    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick

        iLoadCounter = iLoadCounter + 1
        If iLoadCounter >= 5 Then
            ' The timer is stopped before the next form opens so that a later tick cannot open it
            ' a second time.
            tmrSplash.Enabled = False
            If My.Settings.bAgreedToLicense = True Then
                frmMainMenu.Show()
                Me.Close()
            Else
                frmLicenseAgreement.Show()
                Me.Close()
            End If

        End If

    End Sub

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "DordeTor - ValleVik V.2009 (Build: " & dMyVersion.ToString & ") Loading..."

        'update files
        Try
            ' Any error during the swap is swallowed, so a locked or missing file does not stop
            ' the splash from loading.
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\acupdate.new") = True Then
                If My.Computer.FileSystem.FileExists(Application.StartupPath & "\acupdate.exe") = True Then
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\acupdate.exe")
                End If
                My.Computer.FileSystem.RenameFile(Application.StartupPath & "\acupdate.new", "acupdate.exe")
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class

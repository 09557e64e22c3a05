''' <summary>
''' Checks for a newer release once the window is shown. It downloads a version file into an Updates
''' folder under the program directory and reads its first line as a number. A number higher than
''' dMyVersion starts acupdate.exe with the current version as an argument and exits the
''' application; otherwise the window closes. The progress bar is set to fixed values at each step
''' and does not measure real progress.
''' </summary>
Public Class frmUpdate

    Private Sub frmUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Runs from the Shown handler so the form is painted before the blocking download starts on
    ''' the UI thread.
    ''' </summary>
    Private Sub CheckForUpdates()

        pbUpdateStatus.Value = 10
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath & "\Updates") = False Then
            My.Computer.FileSystem.CreateDirectory(Application.StartupPath & "\Updates")
        End If
        ' The old update.dat is deleted before downloading. If the delete fails, only a message is
        ' shown and the download is still attempted.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Updates\update.dat") = True Then
            Try
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Updates\update.dat")
            Catch
                MsgBox("Error while checking for updates. Check your internet connection and/or reboot your machine.", MsgBoxStyle.Critical, "Error")
            End Try
        End If

        Try
            My.Computer.Network.DownloadFile("http://www.dordetor.com/Updates/AComp2009/update.dat", Application.StartupPath & "\Updates\update.dat")
            pbUpdateStatus.Value = 20
        Catch ex As Exception
            pbUpdateStatus.Value = 100
            MsgBox("Error while checking for updates. Please check your internet connection.", MsgBoxStyle.Critical, "Error")
            pbUpdateStatus.Value = 0
            Me.Close()
            Exit Sub
        End Try

        pbUpdateStatus.Value = 30
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Updates\update.dat") = True Then
            Dim dVer As Double = 0
            Using datafile As New System.IO.StreamReader(Application.StartupPath & "\Updates\update.dat")
                Try
                    pbUpdateStatus.Value = 50
                    ' Invariant culture makes "1.2" parse as 1.2 whatever the system's decimal
                    ' separator. An empty file or a non-numeric first line throws and falls into
                    ' the Catch below.
                    dVer = Double.Parse(datafile.ReadLine, Globalization.CultureInfo.InvariantCulture)
                    datafile.Close()
                    ' With dMyVersion at 1.1, a file reading 1.2 starts the updater, while 1.1 or
                    ' lower reports that no updates are available.
                    If dVer > dMyVersion Then
                        pbUpdateStatus.Value = 70
                        MsgBox("I will now update the sofware, please be patient!", MsgBoxStyle.OkOnly, "Update pending.")
                        pbUpdateStatus.Value = 100
                        Process.Start(Application.StartupPath & "\acupdate.exe", "UPDATER_KEY_PLACEHOLDER " & dMyVersion.ToString)
                        System.Windows.Forms.Application.Exit()
                    Else
                        MsgBox("No updates available.", MsgBoxStyle.Information, "Info")
                        Me.Close()
                    End If
                Catch ex As Exception
                    datafile.Close()
                    MsgBox("Error while checking for updates. Please check your internet connection.", MsgBoxStyle.Critical, "Error")
                End Try

            End Using
        End If
        Me.Close()
    End Sub

    Private Sub frmUpdate_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        pbUpdateStatus.Value = 0
        Me.Refresh()
        Call CheckForUpdates()
    End Sub

End Class

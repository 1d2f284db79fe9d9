''' <summary>
''' Each button on the form starts one fixed script or batch file from a hard-coded folder on drive
''' D, except Doge, which plays a sound file from that folder. The handlers share no state and need
''' no call order. Each click is fire-and-forget: nothing waits for the launched program or reads
''' its result.
''' </summary>
Public Class Form1

    Private Sub Zoom_Click(sender As Object, e As EventArgs) Handles Zoom.Click
        ' The returned Process is discarded, so exit codes and output are ignored, and a missing
        ' file makes this call throw on the UI thread.
        System.Diagnostics.Process.Start("D:\Tortera\Zoom.bat")

    End Sub

    Private Sub Chrome_Click(sender As Object, e As EventArgs) Handles Chrome.Click
        System.Diagnostics.Process.Start("D:\Tortera\Chrome.bat")

    End Sub

    Private Sub TeamViewer_Click(sender As Object, e As EventArgs) Handles TeamViewer.Click
        System.Diagnostics.Process.Start("D:\Tortera\TeamViewer.bat")

    End Sub

    Private Sub VLC_Click(sender As Object, e As EventArgs) Handles VLC.Click
        System.Diagnostics.Process.Start("D:\Tortera\VLC.bat")

    End Sub
    Private Sub Ccleaner_Click(sender As Object, e As EventArgs) Handles Ccleaner.Click
        System.Diagnostics.Process.Start("D:\Tortera\Ccleaner.bat")

    End Sub
    Private Sub Office_Click(sender As Object, e As EventArgs) Handles Office.Click
        System.Diagnostics.Process.Start("D:\Tortera\Office.bat")

    End Sub
    Private Sub Lenovo_Click(sender As Object, e As EventArgs) Handles Lenovo.Click
        System.Diagnostics.Process.Start("D:\Tortera\Lenovo.bat")

    End Sub
    Private Sub HP_Click(sender As Object, e As EventArgs) Handles HP.Click
        System.Diagnostics.Process.Start("D:\Tortera\HP.bat")

    End Sub
    Private Sub Dell_Click(sender As Object, e As EventArgs) Handles Dell.Click
        System.Diagnostics.Process.Start("D:\Tortera\Dell.bat")

    End Sub
    Private Sub App_Install_Click(sender As Object, e As EventArgs) Handles App_Install.Click
        ' The whole argument string reaches PowerShell as is, so a script path containing spaces
        ' would need quoting.
        System.Diagnostics.Process.Start("powershell", "-File D:\Tortera\wingetup.ps1")
    End Sub

    Private Sub Doge_Click(sender As Object, e As EventArgs) Handles Doge.Click
        ' Background mode returns at once, and any later Play call replaces this sound while it is
        ' still playing.
        My.Computer.Audio.Play("D:\Tortera\Dancin.wav", AudioPlayMode.Background)

    End Sub

    Private Sub HP2_Click(sender As Object, e As EventArgs) Handles HP2.Click
        System.Diagnostics.Process.Start("D:\Tortera\HP2.bat")

    End Sub

    Private Sub WinUp_Click(sender As Object, e As EventArgs) Handles WinUp.Click
        ' Follows the same pattern as App_Install, so its output is likewise unobserved.
        System.Diagnostics.Process.Start("powershell", "-File D:\Tortera\WinUp.ps1")
    End Sub
End Class

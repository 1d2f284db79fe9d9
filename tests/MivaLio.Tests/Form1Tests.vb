' The stand-ins in stubs/ write what the buttons start to these files; stubs/run sets them up.
Public Class Form1Tests
    Implements IDisposable

    Private Const Log As String = "/tmp/Tortera.log"
    Private Const Sound As String = "/tmp/Tortera.wav"
    Private ReadOnly Form As New Form1()

    Public Sub New()
        ' Clearing the log means every count and search below sees only lines written during this
        ' test, since xUnit builds a new instance for each test.
        File.Delete(Log)
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    ' A started script runs on its own, so wait a bounded time for what it writes.
    Private Shared Function WaitFor(done As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(15)
        While Not done() AndAlso DateTime.Now < deadline
            Thread.Sleep(100)
        End While
        ' Checks once more after the loop so that a write landing right at the deadline still
        ' passes, and false means the wait timed out.
        Return done()
    End Function

    Private Shared Function LogLines() As String()
        ' A log that has not been created yet reads as no lines, so polling keeps waiting instead
        ' of throwing.
        Return If(File.Exists(Log), File.ReadAllLines(Log), New String() {})
    End Function

    <Fact>
    Public Sub WindowOpensWithItsBackground()
        Assert.Equal("Fresh Install by Tortera", Form.Text)
        Assert.NotNull(Form.BackgroundImage)
    End Sub

    <Fact>
    Public Sub EachInstallButtonStartsItsScript()
        Dim buttons = New Dictionary(Of Button, String) From {
            {Form.Zoom, "Zoom.bat"}, {Form.Chrome, "Chrome.bat"}, {Form.TeamViewer, "TeamViewer.bat"},
            {Form.VLC, "VLC.bat"}, {Form.Ccleaner, "Ccleaner.bat"}, {Form.Office, "Office.bat"},
            {Form.Lenovo, "Lenovo.bat"}, {Form.HP, "HP.bat"}, {Form.Dell, "Dell.bat"}, {Form.HP2, "HP2.bat"}}
        For Each pair In buttons
            pair.Key.PerformClick()
            Assert.True(WaitFor(Function() LogLines().Contains(pair.Value)), pair.Value & " did not run")
        Next
        ' Exactly ten lines means each click logged one line and nothing else was started.
        Assert.Equal(10, LogLines().Length)
    End Sub

    <Fact>
    Public Sub PowerShellButtonsStartTheirScripts()
        Dim buttons = New Dictionary(Of Button, String) From {{Form.App_Install, "wingetup.ps1"}, {Form.WinUp, "WinUp.ps1"}}
        For Each pair In buttons
            pair.Key.PerformClick()
            ' Lines are matched by prefix and script name rather than exactly, so other text on
            ' the logged command line still matches.
            Assert.True(WaitFor(Function() LogLines().Any(Function(l) l.StartsWith("powershell -File") AndAlso l.Contains(pair.Value))), pair.Value & " did not run")
        Next
    End Sub

    <Fact>
    Public Sub MusicButtonPlaysTheSound()
        File.Delete(Sound)
        Form.Doge.PerformClick()
        ' More than 44 bytes, the size of a standard WAV header, means sound data was written and
        ' not just an empty header.
        Assert.True(WaitFor(Function() File.Exists(Sound) AndAlso New FileInfo(Sound).Length > 44), "nothing was played")
    End Sub
End Class

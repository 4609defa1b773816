' Drives the real ShutdownTimer window; stubs/cmd.exe must be first on PATH.
Public Class ShutdownTimerTests
    Implements IDisposable

    ''' <summary>
    ''' Random temp path per test instance, so tests never share a record; the tests treat this
    ''' file's existence as a pending shutdown.
    ''' </summary>
    Private ReadOnly state As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly window As New Shutdown_Timer.ShutdownTimer()

    Public Sub New()
        ' Set before the window runs any command so that processes it launches inherit the
        ' variable.
        Environment.SetEnvironmentVariable("SHUTDOWN_STATE", state)
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Close()
        ' File.Delete does not throw when the file was never written.
        File.Delete(state)
    End Sub

    Private Sub Click(buttonName As String, Optional text As String = Nothing)
        ' Nothing keeps the box's current text, as the abort click needs.
        If text IsNot Nothing Then window.Controls("TextBox1").Text = text
        CType(window.Controls(buttonName), Button).PerformClick()
    End Sub

    ' Shell does not wait for the command, so poll for the record for a bounded time.
    Private Function WaitFor(pending As Boolean, Optional seconds As Integer = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        ' Stops as soon as the file's presence matches, or at the deadline; the recheck below
        ' decides the result.
        While File.Exists(state) <> pending AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(50)
        End While
        Return File.Exists(state) = pending
    End Function

    <Fact>
    Public Sub WindowOpensWithItsControlsAndIcon()
        Assert.True(window.Visible)
        Assert.Equal(5, window.Controls.Count)
        Assert.Equal(16, window.Icon.Width)
    End Sub

    <Fact>
    Public Sub ShutdownButtonRecordsTheTrimmedSeconds()
        Click("Button1", " 120 ")
        Assert.True(WaitFor(True))
        ' Trimmed input means the record starts with "120" then a space.
        Assert.StartsWith("120 ", File.ReadAllText(state))
    End Sub

    <Fact>
    Public Sub ShutdownButtonSendsNothingForRejectedInput()
        For Each rejected As String In {"-5", "ten"}
            Click("Button1", rejected)
        Next
        ' Both inputs are clicked before one short wait, so a record from either fails.
        Assert.False(WaitFor(True, 2))
    End Sub

    <Fact>
    Public Sub AbortButtonRemovesThePendingShutdown()
        Click("Button1", "90")
        Assert.True(WaitFor(True))
        Click("Button2")
        Assert.True(WaitFor(False))
    End Sub
End Class

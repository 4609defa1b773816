Public Class ShutdownTimerTests
    Implements IDisposable

    Private ReadOnly window As New Shutdown_Timer.ShutdownTimer()

    Public Sub New()
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Close()
    End Sub

    <Fact>
    Public Sub WindowOpensWithItsControlsAndIcon()
        Assert.True(window.Visible)
        Assert.Equal(5, window.Controls.Count)
        Assert.Equal(16, window.Icon.Width)
    End Sub
End Class

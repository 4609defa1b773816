''' <summary>
''' Schedules or cancels a Windows shutdown by running the shutdown command through cmd.exe. Button1
''' trims TextBox1's text and, only if it parses as a non-negative integer, starts a countdown of
''' that many seconds, ignoring other input silently; Button2 aborts a pending shutdown.
''' </summary>
Public Class ShutdownTimer
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim seconds As Integer
        If Integer.TryParse(TextBox1.Text.Trim(), seconds) AndAlso seconds >= 0 Then
            Shell("cmd.exe /c shutdown -s -t " & seconds.ToString())
        End If
    End Sub

    Private Sub EnterSeconds_Click(sender As Object, e As EventArgs) Handles EnterSeconds.Click

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Shell("cmd.exe /c shutdown -a")
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub ShutdownTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class

''' <summary>
''' Button1 starts or stops a Stopwatch together with its display timer, and each tick writes the
''' elapsed hours, minutes and seconds to three boxes.
''' </summary>
Public Class AlienStopWatch
    Private Watch As New Stopwatch

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Watch.IsRunning Then
            Watch.Stop()
            Timer1.Stop()
            ' Refreshes once after stopping, because the timer will not tick again.
            Timer1_Tick(sender, e)
        Else
            Watch.Start()
            Timer1.Start()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim Time As TimeSpan = Watch.Elapsed
        ' Whole days fold into hours, so 1 day 2 hours shows 26.
        TextBox1.Text = Time.Days * 24 + Time.Hours
        TextBox2.Text = Time.Minutes
        TextBox3.Text = Time.Seconds
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Split_Time.Show()
    End Sub
End Class

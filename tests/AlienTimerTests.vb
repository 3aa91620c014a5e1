''' <summary>
''' Runs the stopwatch through default form instances until it shows one second, pumping messages so
''' timer ticks run.
''' </summary>
Public Class AlienTimerTests
    Private Shared Sub Pump(Done As Func(Of Boolean), Seconds As Double)
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        ' DoEvents lets queued timer ticks run while waiting for the condition or the deadline.
        Do Until Done() OrElse Now > Deadline
            Application.DoEvents()
        Loop
    End Sub

    Private Shared Function RunOneSecond() As AlienStopWatch
        ' Clearing the default instance makes the next access create a fresh form.
        Forms.AlienStopWatch = Nothing
        Dim Watch = Forms.AlienStopWatch
        Watch.Show()
        Watch.Button1.PerformClick()
        Pump(Function() Watch.TextBox3.Text = "1", 5)
        Watch.Button1.PerformClick()
        Return Watch
    End Function

    <Fact>
    Public Sub StopWatchHoldsAndResumes()
        Dim Watch = RunOneSecond()
        Pump(Function() False, 0.3)
        Assert.Equal({"0", "0", "1"}, {Watch.TextBox1.Text, Watch.TextBox2.Text, Watch.TextBox3.Text})
        Watch.Button1.PerformClick()
        Pump(Function() False, 0.3)
        Watch.Button1.PerformClick()
        ' Start resumes from the held 1 second rather than resetting, so seconds stay nonzero.
        Assert.NotEqual("0", Watch.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub SplitTimeOpensSplitsAndReopens()
        Settings.Background = Color.Red
        Dim Watch = RunOneSecond()
        Watch.Button2.PerformClick()
        Dim Split = Forms.Split_Time
        Assert.Equal(Color.Red, Split.BackColor)
        Split.Button2.PerformClick()
        Split.Button2.PerformClick()
        Assert.Equal({"0:0:1", "0:0:1"}, Split.ListBox1.Items.Cast(Of String)())

        Split.Button1.PerformClick()
        Assert.True(Split.IsDisposed)
        Watch.Button2.PerformClick()
        ' The closed form was disposed, so this access yields a new instance with no entries.
        Assert.Empty(Forms.Split_Time.ListBox1.Items)
    End Sub
End Class

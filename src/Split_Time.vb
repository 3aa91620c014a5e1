''' <summary>
''' Records split times by appending AlienStopWatch's three text box values, joined with colons, to
''' ListBox1 on each Button2 click.
''' </summary>
Public Class Split_Time
    Private Sub Split_Time_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.BackColor = My.Settings.Background
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Text is copied as shown, so boxes holding 1, 05 and 30 add the entry 1:05:30.
        ListBox1.Items.Add(AlienStopWatch.TextBox1.Text & ":" & AlienStopWatch.TextBox2.Text & ":" & AlienStopWatch.TextBox3.Text)
    End Sub
End Class

Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AlienTimer.AlienStopWatch
        End Sub
    End Class
End Namespace

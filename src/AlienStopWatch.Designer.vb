<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlienStopWatch
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Size = New System.Drawing.Size(50, 20)
        Me.TextBox1.Text = "0"
        Me.TextBox2.Location = New System.Drawing.Point(68, 12)
        Me.TextBox2.Size = New System.Drawing.Size(50, 20)
        Me.TextBox2.Text = "0"
        Me.TextBox3.Location = New System.Drawing.Point(124, 12)
        Me.TextBox3.Size = New System.Drawing.Size(50, 20)
        Me.TextBox3.Text = "0"
        Me.Button1.Location = New System.Drawing.Point(12, 44)
        Me.Button1.Text = "Start/Stop"
        Me.Button2.Location = New System.Drawing.Point(99, 44)
        Me.Button2.Text = "Split Time"
        Me.ClientSize = New System.Drawing.Size(186, 79)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Text = "Stop Watch"

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class

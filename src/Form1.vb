''' <summary>
''' Runs a timed sequence on the button click: it flashes the label and title, then shows the
''' picture and starts the timer whose ticks jump the window around.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Label1.Hide()
        PictureBox1.Hide()
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Show()
        Button1.Hide()
        Me.Text = "????"
        ' Await yields to the UI thread, so the form keeps repainting during each pause.
        Await Threading.Tasks.Task.Delay(1000)
        Me.Text = "MAX"
        Label1.Hide()
        Await Threading.Tasks.Task.Delay(1000)

        PictureBox1.Show()
        Timer1.Start()
        Await Threading.Tasks.Task.Delay(100)
        Me.Text = "DELETE REBOTS"
        Await Threading.Tasks.Task.Delay(100)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim cor As New Random
        ' The single-integer Point packs X in the low 16 bits and Y in the high bits, so Next(29)
        ' gives X from 0 to 28 and Y always 0.
        Me.Location = New Point(cor.Next(29))
    End Sub

End Class

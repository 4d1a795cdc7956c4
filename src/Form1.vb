Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Show()
        Label1.Hide()
        PictureBox1.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Show()
        Button1.Hide()
        Me.Text = "????"
        Threading.Thread.Sleep(1000)
        Me.Text = "MAX"
        Label1.Hide()
        Threading.Thread.Sleep(1000)

        PictureBox1.Show()
        ' Ticks wait until this handler returns, since Sleep holds the UI thread.
        Timer1.Start()
        Threading.Thread.Sleep(100)
        Me.Text = "DELETE REBOTS"
        Threading.Thread.Sleep(100)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim cor As New Random
        For i = 0 To 0 Step 1
            ' Point(Integer) packs x in the low 16 bits and y in the high bits, so Next(29) gives
            ' x 0 to 28, y always 0.
            Me.Location = New Point(cor.Next(29))
        Next i
    End Sub

End Class

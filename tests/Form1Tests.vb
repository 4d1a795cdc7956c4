<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' Keeps the message loop running for up to the given number of seconds so that clicks, paints
    ''' and timer ticks get processed. It stops early once the optional condition is true, and with
    ''' no condition it always waits the full time.
    ''' </summary>
    Private Shared Sub Pump(seconds As Integer, Optional until As Func(Of Boolean) = Nothing)
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < stopAt AndAlso (until Is Nothing OrElse Not until())
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Shows the form first so the button can take the click. It then waits up to five seconds for
    ''' the title to change, and returns even if it never does, leaving the failure to the asserts.
    ''' </summary>
    Private Shared Function Clicked(form As Form1) As Form1
        form.Show()
        form.Button1.PerformClick()
        Pump(5, Function() form.Text = "DELETE REBOTS")
        Return form
    End Function

    <Fact>
    Public Sub ContShowsTheStaticPictureAndStartsTheShake()
        Using form As New Form1()
            Dim labelDrawn As Boolean
            ' This is set inside the Paint handler, so it proves the label was actually drawn
            ' during pumping, not only made visible.
            AddHandler form.Label1.Paint, Sub() labelDrawn = True
            Clicked(form)
            Assert.True(labelDrawn)
            Assert.False(form.Button1.Visible)
            Assert.True(form.PictureBox1.Visible)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.Equal("DELETE REBOTS", form.Text)
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TimerTicksMoveTheWindowAlongTheTopEdge()
        Using form = Clicked(New Form1())
            Dim before = form.Location
            ' One second of pumping lets the form's timer tick and move the window. The window is
            ' expected to stay at Y 0 with X between 0 and 28.
            Pump(1)
            Assert.NotEqual(before, form.Location)
            Assert.Equal(0, form.Location.Y)
            Assert.InRange(form.Location.X, 0, 28)
        End Using
    End Sub

    <Fact>
    Public Sub StartOpensForm1AsTheMainForm()
        Dim app As New Global.MaxTheGame_full.My.MyApplication()
        Dim shown As Form1 = Nothing
        Dim title As String = Nothing
        Dim contVisible, labelVisible, pictureVisible As Boolean
        AddHandler app.Startup,
            Sub()
                ' A Windows Forms timer only ticks after Run has started the message loop, so
                ' these checks see the form once it is showing. Closing the form ends Run.
                Dim closer As New Timer()
                AddHandler closer.Tick,
                    Sub()
                        closer.Stop()
                        ' Values are copied out here because the form is closed before Run returns
                        ' to the asserts.
                        shown = TryCast(app.OpenForms(0), Form1)
                        title = shown.Text
                        contVisible = shown.Button1.Visible
                        labelVisible = shown.Label1.Visible
                        pictureVisible = shown.PictureBox1.Visible
                        shown.Close()
                    End Sub
                closer.Start()
            End Sub
        app.Run(New String() {})
        Assert.NotNull(shown)
        Assert.Equal("MAX", title)
        Assert.True(contVisible)
        Assert.False(labelVisible)
        Assert.False(pictureVisible)
    End Sub

End Class

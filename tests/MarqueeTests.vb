Imports System.Reflection

''' <summary>
''' Calling Tick is the only way these tests move the marquee: it runs the timer's OnTick through
''' reflection, so the form's tick handler runs at once on the calling thread, which WithForm makes
''' the form's own thread.
''' </summary>
Public Class MarqueeTests

    Private Shared Sub Tick(form As frmRadio)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub EachTickMovesTheTitleLeftAndWrapsItOnceItHasLeft()
        RunningProgram.WithForm(
            Sub(form)
                ' With the real timer off, no tick can land between setting Left and checking it.
                form.Timer1.Enabled = False
                Dim label As Label = form.Label1
                label.Left = 100
                Tick(form)
                ' One tick moves the title 3 px left, so from 100 it stands at 97.
                Assert.Equal(97, label.Left)

                label.Left = -label.Width
                Tick(form)
                ' At exactly minus its width the label is still moved, so the wrap waits until it
                ' is wholly past the left edge.
                Assert.Equal(-label.Width - 3, label.Left)
                Tick(form)
                ' Once past that edge, the next tick puts the label back at the right edge of
                ' GroupControl1.
                Assert.Equal(form.GroupControl1.Width, label.Left)
            End Sub)
    End Sub

    <Fact>
    Public Sub ATickRefreshesTheTitleFromThePlayerAndANewTitleRaisesABalloon()
        RunningProgram.WithForm(
            Sub(form)
                form.Timer1.Enabled = False
                form.AxWindowsMediaPlayer1.URL = "http://stream.test/one"
                Tick(form)
                ' With no station picked, the tick takes the stream's address as the title and
                ' clears Label2.
                Assert.Equal("http://stream.test/one", form.Label1.Text)
                Assert.Equal("", form.Label2.Text)
                ' The balloon title joins "Radio HD+ " to the station label's starting text, since
                ' no tile was clicked.
                Assert.Equal("Radio HD+ No Info Available", RunningProgram.Balloon().Title)
                Assert.Equal("http://stream.test/one", RunningProgram.Balloon().Text)
            End Sub)
    End Sub

End Class

Imports System.Reflection
Imports WMPLib

Public Class TrayTests

    ''' <summary>A double-click on the tray icon, as Mono's icon window raises it.</summary>
    Private Shared Sub DoubleClick(icon As NotifyIcon)
        GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(icon, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
    End Sub

    ''' <summary>
    ''' The tray balloon must repeat the station label in its title and Label1's text in its body.
    ''' </summary>
    Private Shared Sub AssertBalloonTells(form As frmRadio)
        Assert.Equal("Radio HD+ " & form.LabelControl4.Text, RunningProgram.Balloon().Title)
        Assert.Equal(form.Label1.Text, RunningProgram.Balloon().Text)
    End Sub

    <Fact>
    Public Sub HideToTrayThenADoubleClickOnTheIconRestores()
        RunningProgram.WithForm(
            Sub(form)
                ' The icon is hidden first, so its showing later can only come from hiding to the
                ' tray.
                form.NotifyIcon1.Visible = False
                ' A playing station gives the balloon a real station name and address to repeat.
                RunningProgram.ClickAt(form.TileControl1, RunningProgram.TileCentre(0))
                form.SimpleButton4.PerformClick()
                Assert.False(form.Visible)
                Assert.True(form.NotifyIcon1.Visible)
                AssertBalloonTells(form)

                ' A double-click brings the window back and takes the icon away again.
                DoubleClick(form.NotifyIcon1)
                Assert.True(form.Visible)
                Assert.False(form.NotifyIcon1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub MinimisingHidesTheWindowToTheTray()
        ' This test uses its own RunningProgram instead of WithForm, because the window only hides
        ' later, through window events that need the form's thread to be free.
        Using program As New RunningProgram
            Dim form As frmRadio = program.Form
            program.Run(
                Sub()
                    form.NotifyIcon1.Visible = False
                    form.WindowState = FormWindowState.Minimized
                End Sub)
            ' WaitUntil polls from the test thread every 50 ms, for up to ten seconds, and reads
            ' Visible on the form's thread each time.
            Assert.True(RunningProgram.WaitUntil(Function() Not program.Read(Function() form.Visible)))
            program.Run(
                Sub()
                    Assert.True(form.NotifyIcon1.Visible)
                    AssertBalloonTells(form)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TheMenusShowShowsTheWindowAndLeavesTheIcon()
        RunningProgram.WithForm(
            Sub(form)
                form.SimpleButton4.PerformClick()
                ' Unlike the double-click, Show from the menu brings back the window and leaves
                ' the icon visible.
                form.ShowToolStripMenuItem.PerformClick()
                Assert.True(form.Visible)
                Assert.True(form.NotifyIcon1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheMenusInfoRepeatsStationAndTitleInABalloon()
        RunningProgram.WithForm(
            Sub(form)
                RunningProgram.ClickAt(form.TileControl1, RunningProgram.TileCentre(0))
                ' The tile click's balloon is closed first, because Balloon() expects a single
                ' open balloon; the one read next must come from Info.
                RunningProgram.Balloon().Close()
                form.InfoToolStripMenuItem.PerformClick()
                Assert.Equal("Radio HD+ Radio Teen Taal (128 Kbps)", RunningProgram.Balloon().Title)
                Assert.Equal("http://88.190.53.33:8000", RunningProgram.Balloon().Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheMenusExitEndsTheProgramAndStopsThePlayer()
        ' Exit ends the form's thread, so WithForm could not invoke on the form afterwards; the
        ' player is kept to read its state once that thread is gone.
        Using program As New RunningProgram
            Dim form As frmRadio = program.Form
            Dim player As AxWMPLib.AxWindowsMediaPlayer = form.AxWindowsMediaPlayer1
            program.Run(
                Sub()
                    RunningProgram.ClickAt(form.TileControl1, RunningProgram.TileCentre(0))
                    form.ExitToolStripMenuItem.PerformClick()
                End Sub)
            ' Ended waits up to ten seconds for the program's thread to finish.
            Assert.True(program.Ended)
            Assert.Equal(WMPPlayState.wmppsStopped, player.playState)
        End Using
    End Sub

End Class

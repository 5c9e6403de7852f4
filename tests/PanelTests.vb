Imports WMPLib

Public Class PanelTests

    <Fact>
    Public Sub MuteTogglesThePlayerAndSwapsTheButtonImage()
        RunningProgram.WithForm(
            Sub(form)
                ' The test compares sizes rather than image objects, and the NotEqual check makes
                ' sure size alone tells the muted image from the sounding one.
                Dim muted As Size = Global.Radio_HD_.My.Resources._1394806512_Volume_Not_Running_2.Size
                Dim sounding As Size = Global.Radio_HD_.My.Resources._1394806512_Volume_Not_Running.Size
                Assert.NotEqual(muted, sounding)

                ' Each PerformClick raises Click at once on this thread, so the player and the
                ' image have changed by the next line.
                form.SimpleButton1.PerformClick()
                Assert.True(form.AxWindowsMediaPlayer1.settings.mute)
                Assert.Equal(muted, form.SimpleButton1.Image.Size)

                ' A second click must undo the first, so mute is a toggle and not a one-way
                ' switch.
                form.SimpleButton1.PerformClick()
                Assert.False(form.AxWindowsMediaPlayer1.settings.mute)
                Assert.Equal(sounding, form.SimpleButton1.Image.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub MovingTheSliderSetsThePlayersVolume()
        RunningProgram.WithForm(
            Sub(form)
                ' A maximum of 100 matches the player's volume range, so slider values pass
                ' through unchanged, as 80 and then 0 show.
                Assert.Equal(100, form.TrackBarControl1.Maximum)
                form.TrackBarControl1.Value = 80
                Assert.Equal(80, form.AxWindowsMediaPlayer1.settings.volume)
                form.TrackBarControl1.Value = 0
                Assert.Equal(0, form.AxWindowsMediaPlayer1.settings.volume)
            End Sub)
    End Sub

    <Fact>
    Public Sub StopStopsThePlayingStationAndSaysSo()
        RunningProgram.WithForm(
            Sub(form)
                ' A station must be playing first, or a stopped state afterwards would prove
                ' nothing.
                RunningProgram.ClickAt(form.TileControl1, RunningProgram.TileCentre(0))
                Assert.Equal(WMPPlayState.wmppsPlaying, form.AxWindowsMediaPlayer1.playState)

                form.SimpleButton2.PerformClick()
                Assert.Equal(WMPPlayState.wmppsStopped, form.AxWindowsMediaPlayer1.playState)
                ' Stop reports in LabelControl4, the station label, while at start the same words
                ' stand in Label1.
                Assert.Equal("Playback Stopped", form.LabelControl4.Text)
            End Sub)
    End Sub

End Class

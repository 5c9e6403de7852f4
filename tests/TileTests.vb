Imports DevExpress.XtraEditors
Imports WMPLib

Public Class TileTests

    ''' <summary>
    ''' AssertPlaying is the shared check for a tile click: the address goes to the player and to
    ''' Label1, the station name to LabelControl4, and the balloon title joins "Radio HD+ " to that
    ''' name.
    ''' </summary>
    Private Shared Sub AssertPlaying(form As frmRadio, url As String, station As String)
        Assert.Equal(url, form.AxWindowsMediaPlayer1.URL)
        Assert.Equal(WMPPlayState.wmppsPlaying, form.AxWindowsMediaPlayer1.playState)
        Assert.Equal(url, form.Label1.Text)
        Assert.Equal(station, form.LabelControl4.Text)
        Assert.Equal("Radio HD+ " & station, RunningProgram.Balloon().Title)
    End Sub

    <Fact>
    Public Sub AClickOnATilePlaysItsStationOnEveryTabAndTheLastHindiTileCanBeReached()
        RunningProgram.WithForm(
            Sub(form)
                ' TileCentre(0) is (58, 58): an 8 px margin plus half of a 100 px tile.
                RunningProgram.ClickAt(form.TileControl1, RunningProgram.TileCentre(0))
                AssertPlaying(form, "http://88.190.53.33:8000", "Radio Teen Taal (128 Kbps)")

                Dim hindi As TileControl = form.TileControl1
                ' Asking for the full content width scrolls as far right as the control allows, so
                ' the last tile ends 8 px from the right edge.
                hindi.AutoScrollPosition = New Point(hindi.AutoScrollMinSize.Width, 0)
                ' Under that scroll the last tile's centre is 58 px in from the right: 50 px for
                ' half a tile and 8 px of margin.
                RunningProgram.ClickAt(hindi, New Point(hindi.ClientSize.Width - 58, 58))
                AssertPlaying(form, "http://50.7.77.114:8296", "Hindi Desi Bollywood Evergreen Hits")

                ' XtraTabPage3 is the third tab, Bangla, and TileControl3 sits on it.
                form.XtraTabControl1.SelectedTabPage = form.XtraTabPage3
                RunningProgram.ClickAt(form.TileControl3, RunningProgram.TileCentre(0))
                AssertPlaying(form, "http://184.172.165.195:8015", "Radio Love Bangla")
            End Sub)
    End Sub

    <Fact>
    Public Sub TileItem122PlaysOnPressAndTheOthersOnlyOnAFullClick()
        RunningProgram.WithForm(
            Sub(form)
                form.XtraTabControl1.SelectedTabPage = form.XtraTabPage5
                Dim international As TileControl = form.TileControl9
                ' TileCentre(13).X is 8 + 13 × 108 + 50 = 1462, so scrolling to 1062 puts that
                ' tile's centre at x 400.
                international.AutoScrollPosition = New Point(RunningProgram.TileCentre(13).X - 400, 0)
                ' Only a press is sent, with no release, and the station still starts.
                RunningProgram.PressAt(international, New Point(400, 58))
                AssertPlaying(form, "http://212.48.111.90:30842", "Schlagerhoelle Radio")

                ' The point 108 px further right is the next tile's centre, and a press alone
                ' there leaves the URL unchanged.
                RunningProgram.PressAt(international, New Point(400 + 108, 58))
                Assert.Equal("http://212.48.111.90:30842", form.AxWindowsMediaPlayer1.URL)
            End Sub)
    End Sub

End Class

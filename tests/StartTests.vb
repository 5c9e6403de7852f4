''' <summary>
''' Checks the window as Load leaves it: its title, the order of its three group controls, the five
''' language tabs with Hindi selected, the slider and the player both at volume 50, and the starting
''' texts of both labels.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheWindowWithTheCatalogueOnHindiAndTheVolumeAt50()
        RunningProgram.WithForm(
            Sub(form)
                Assert.Equal("Radio HD+", form.Text)
                Assert.True(form.Visible)
                ' Controls lists children in z-order, front first.
                Assert.Equal({form.GroupControl3, form.GroupControl1, form.GroupControl2}, form.Controls.Cast(Of Control)())
                Assert.Equal({"Hindi Stations", "Malayalam Stations", "Bangla Stations", "Tamil Stations", "International Stations"},
                             form.XtraTabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
                Assert.Same(form.XtraTabPage1, form.XtraTabControl1.SelectedTabPage)
                Assert.Equal(50, form.TrackBarControl1.Value)
                Assert.Equal(50, form.AxWindowsMediaPlayer1.settings.volume)
                Assert.Equal("Playback Stopped", form.Label1.Text)
                Assert.Equal("No Info Available", form.LabelControl4.Text)
            End Sub)
    End Sub

End Class

Imports Microsoft.MediaPlayer.Interop

Public Class PlaybackTests
    Inherits FormTest

    <Fact>
    Public Sub TheTransportButtons_MoveThePlayerAndTheCurrentRow()
        Dim f As fMediaBox = OpenWithAlbum()
        Assert.Equal(0, CurrentRow(f))
        Assert.Equal(WMPPlayState.wmppsPlaying, PlayState(f))

        Click(f.picNormalNextUp)
        Assert.Equal(1, CurrentRow(f))
        Assert.Equal(f.lvwPlaylist.Items(1).SubItems(1).Text, f.lblNormalTrackName.Text)
        ' The album label joins artist and album with " - ".
        Assert.Equal("Abba - Gold", f.lblNormalAlbumName.Text)
        Click(f.picNormalPrevUp)
        Assert.Equal(0, CurrentRow(f))

        Click(f.picNormalPauseUp)
        Assert.Equal(WMPPlayState.wmppsPaused, PlayState(f))
        Click(f.picNormalPlayUp)
        Assert.Equal(WMPPlayState.wmppsPlaying, PlayState(f))
        Click(f.picNormalStopUp)
        Assert.Equal(WMPPlayState.wmppsStopped, PlayState(f))
        ' Stop also puts the position back to zero.
        Assert.Equal(0, f.mediaPlayerObj.Ctlcontrols.currentPosition)

        f.lvwPlaylist.Items(2).Selected = True
        ' A double click plays the selected playlist row.
        Raise(f.lvwPlaylist, "DoubleClick")
        Assert.Equal(2, CurrentRow(f))
        Assert.Equal(WMPPlayState.wmppsPlaying, PlayState(f))
    End Sub

    <Fact>
    Public Sub AtATracksEnd_TheNextPlays_WhileTheTimeAndProgressBarFollow()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        SelectNode(f, "A", "Abba", "Gold")
        ' Double-clicking Dancing Queen (1 s) makes it the only row and plays it. The selection is
        ' then cleared so that only Waterloo is added after it.
        f.lvwTracks.Items.Cast(Of ListViewItem).Single(Function(t) t.Text = "01 Dancing Queen.mp3").Selected = True
        Raise(f.lvwTracks, "DoubleClick")
        f.lvwTracks.SelectedItems.Clear()
        f.lvwTracks.Items.Cast(Of ListViewItem).Single(Function(t) t.Text = "02 Waterloo.mp3").Selected = True
        Click(f.picAddToPlaylistUp)

        Pump(0.6)
        ' After 0.6 s of a 1 s track, the played part of the bar is neither empty nor full.
        Assert.InRange(f.picProgressPeek.Width, 1, f.picProgress.Width - 1)
        Dim oClock As Stopwatch = Stopwatch.StartNew()
        ' Waits up to 3 s for the form to notice the track's end and move to row 1.
        Do While CurrentRow(f) = 0 AndAlso oClock.Elapsed.TotalSeconds < 3
            Pump(0.05)
        Loop

        Assert.Equal(1, CurrentRow(f))
        Assert.Equal("Waterloo", f.lblNormalTrackName.Text)
        Assert.Equal(WMPPlayState.wmppsPlaying, PlayState(f))
        Pump(1.1)
        ' Waterloo has run about 1.1 s, so the time reads 0:00 to 0:02, leaving room for timer
        ' lag.
        Assert.Matches("^0:0[0-2]$", f.lblNormalTrackTime.Text)
        ' A click halfway along the bar seeks to the middle of the track.
        Raise(f.picProgress, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, f.picProgress.Width \ 2, 5, 0))
        ' Waterloo lasts about 2 s (77 frames of 1152 samples at 44100 Hz), so half the bar seeks
        ' to about 1 s.
        Assert.InRange(f.mediaPlayerObj.Ctlcontrols.currentPosition, 0.9, 1.2)
    End Sub

    <Fact>
    Public Sub Repeat_WrapsPastTheLastTrack_AndShuffle_PlaysAnotherOne()
        Dim f As fMediaBox = OpenWithAlbum()
        Click(f.picNormalNextUp)
        Click(f.picNormalNextUp)
        Click(f.picNormalNextUp)
        ' With repeat off, the third next finds nothing past row 2 and stays there.
        Assert.Equal(2, CurrentRow(f))

        Raise(f.picRepeatOffDown, "MouseDown")
        Click(f.picNormalNextUp)
        ' With repeat on, the index past the end wraps: (3 + 3) mod 3 = 0.
        Assert.Equal(0, CurrentRow(f))

        Raise(f.picRandomOffDown, "MouseDown")
        ' Shuffle picks (i + 1 + r) mod 3 with r being 0 or 1, which is never i, so each next
        ' changes the row.
        For iTry As Integer = 1 To 5
            Dim iBefore As Integer = CurrentRow(f)
            Click(f.picNormalNextUp)
            Assert.NotEqual(iBefore, CurrentRow(f))
        Next
        Raise(f.picRandomOnDown, "MouseDown")
        Raise(f.picRepeatOnDown, "MouseDown")
        f.lvwPlaylist.Items(2).Selected = True
        Raise(f.lvwPlaylist, "DoubleClick")
        ' With both modes off again, next has nowhere to go from the last row, so row 2 stays.
        Click(f.picNormalNextUp)
        Assert.Equal(2, CurrentRow(f))
    End Sub

    <Fact>
    Public Sub TheVolumeButtons_SetTheirLevels()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())

        For Each oLevel In {(f.picNormalVol20Off, 20), (f.picNormalVol40Off, 40), (f.picNormalVol60Off, 60),
                            (f.picNormalVol80Off, 80), (f.picNormalVol100Off, 100), (f.picNormalVol40On, 40)}
            ' The last pair clicks the lit 40 picture, which keeps the level at 40.
            Raise(oLevel.Item1, "Click")
            Assert.Equal(oLevel.Item2, f.mediaPlayerObj.settings.volume)
        Next
        ' Play keeps the level set.
        Click(f.picNormalPlayUp)
        Assert.Equal(40, f.mediaPlayerObj.settings.volume)
    End Sub

    <Fact>
    Public Sub TheVideoButtons_ResizeThePlayer_AndAVideoOpensItByItself()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())

        Raise(f.picVideoOffDown, "MouseDown")
        ' Video on stretches the player over the playlist, to its height plus 45. Video off gives
        ' back 45.
        Assert.Equal(f.lvwPlaylist.Height + 45, f.mediaPlayerObj.Height)
        Raise(f.picVideoOnUp, "MouseDown")
        Assert.Equal(45, f.mediaPlayerObj.Height)

        SelectNode(f, "A", "Aha", "Hunting")
        f.lvwTracks.Items.Cast(Of ListViewItem).Single(Function(t) t.Text = "02 Clip.avi").Selected = True
        Raise(f.lvwTracks, "DoubleClick")
        ' An avi, listed in VideoFileTypes, shows and stretches the player without the video
        ' button.
        Assert.True(f.mediaPlayerObj.Visible)
        Assert.Equal(f.lvwPlaylist.Height + 45, f.mediaPlayerObj.Height)
    End Sub

End Class

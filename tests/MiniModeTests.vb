Imports Microsoft.MediaPlayer.Interop

''' <summary>
''' Each test starts on a window already playing Gold from its cover, so the playlist has three rows
''' with row 0 current.
''' </summary>
Public Class MiniModeTests
    Inherits FormTest

    <Fact>
    Public Sub MiniMode_AndBack_RestoresTheFullLayout()
        Dim f As fMediaBox = OpenWithAlbum()
        Dim rWindow As Rectangle = f.Bounds
        Dim rPlaylist As Rectangle = f.lvwPlaylist.Bounds

        Click(f.picMinimodeUp)
        Assert.True(f.pnlMiniMode.Visible)
        ' Mini mode puts the window at 100,100, as wide as the panel and 40 high.
        Assert.Equal(New Rectangle(100, 100, f.pnlMiniMode.Width, 40), f.Bounds)
        Assert.Equal(f.lvwPlaylist.Items(0).SubItems(1).Text, f.lblTrackName.Text)
        Assert.Equal(7, f.lvwPlaylist.Items(0).Font.SizeInPoints)
        ' The bar is dragged by its panel.
        Raise(f.pnlMiniMode, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 10, 0))
        Raise(f.pnlMiniMode, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 120, 15, 0))
        Raise(f.pnlMiniMode, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 120, 15, 0))
        Assert.Equal(New Point(120, 105), f.Location)

        Click(f.picSwitchBack)
        Assert.False(f.pnlMiniMode.Visible)
        ' Back in full mode, the window and the playlist take the exact bounds recorded before the
        ' switch, and the font is 8 points again.
        Assert.Equal(rWindow, f.Bounds)
        Assert.Equal(rPlaylist, f.lvwPlaylist.Bounds)
        Assert.Equal(8, f.lvwPlaylist.Font.SizeInPoints)

        ' It comes back where it was dragged to; a double click on the panel returns too.
        Click(f.picMinimodeUp)
        ' Mini mode opens again at the dragged place, not at 100,100.
        Assert.Equal(New Point(120, 105), f.Location)
        Assert.True(f.picSwitchBack.Visible)
        Raise(f.pnlMiniMode, "DoubleClick")
        Assert.Equal(rWindow, f.Bounds)
    End Sub

    <Fact>
    Public Sub TheMiniButtons_PlayPauseStopAndMove()
        Dim f As fMediaBox = OpenWithAlbum()
        Click(f.picMinimodeUp)

        ' Shuffle and repeat are off, so next goes from row 0 to row 1 and previous goes back.
        Click(f.picNextUp)
        Assert.Equal(1, CurrentRow(f))
        Click(f.picPrevUp)
        Assert.Equal(0, CurrentRow(f))
        ' Pause only acts while playing, which is the state OpenWithAlbum leaves.
        Click(f.picPauseUp)
        Assert.Equal(WMPPlayState.wmppsPaused, PlayState(f))
        Click(f.picPlayUp)
        Assert.Equal(WMPPlayState.wmppsPlaying, PlayState(f))
        Click(f.picStopUp)
        Assert.Equal(WMPPlayState.wmppsStopped, PlayState(f))
    End Sub

    <Fact>
    Public Sub TheMiniPlaylist_OpensWithAHeaderCountingItsTracks_AndFollowsARemoval()
        Dim f As fMediaBox = OpenWithAlbum()
        Click(f.picMinimodeUp)

        Click(f.picPlaylistUp)
        Assert.True(f.picMiniHeader.Visible)
        Assert.Equal("3 tracks", f.picMiniHeader.Text)
        ' The list sits right under its header, and the window's height stays that of the panel.
        Assert.Equal(f.picMiniHeader.Bottom, f.lvwPlaylist.Top)
        Assert.Equal(f.pnlMiniMode.Height, f.Height)
        Dim iOpenHeight As Integer = f.Height

        f.lvwPlaylist.Items(0).Selected = True
        ' Delete on the selected row removes it, and the count and the window height follow.
        Raise(f.lvwPlaylist, "KeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal("2 tracks", f.picMiniHeader.Text)
        Assert.True(f.Height < iOpenHeight)

        Click(f.picPlaylistUp)
        Assert.False(f.picMiniHeader.Visible)
        Assert.Equal(40, f.Height)
    End Sub

    <Fact>
    Public Sub Mute_TurnsTheSoundOffAndOnAgain()
        Dim f As fMediaBox = OpenWithAlbum()
        Click(f.picMinimodeUp)

        Raise(f.picVolOn, "MouseDown")
        Assert.True(f.mediaPlayerObj.settings.mute)
        ' A lower child index is nearer the front, so the off picture now covers the on one.
        Assert.True(f.pnlMiniMode.Controls.GetChildIndex(f.picVolOff) < f.pnlMiniMode.Controls.GetChildIndex(f.picVolOn))
        Raise(f.picVolOff, "MouseDown")
        Assert.False(f.mediaPlayerObj.settings.mute)
        Assert.True(f.pnlMiniMode.Controls.GetChildIndex(f.picVolOn) < f.pnlMiniMode.Controls.GetChildIndex(f.picVolOff))
    End Sub

    <Fact>
    Public Sub ClosingFromMiniMode_AfterYes_StopsAndEndsTheProgram()
        Dim f As fMediaBox = OpenWithAlbum()
        Click(f.picMinimodeUp)
        ' Queued before the click because fClose opens modally. The answer clicks its Yes picture.
        WhenShown(Of fClose)(Sub(c) Click(c.picYesOff))

        Click(f.picCloseMini)

        Assert.Equal(WMPPlayState.wmppsStopped, PlayState(f))
        Assert.True(f.IsDisposed)
    End Sub

End Class

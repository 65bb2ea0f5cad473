Imports System.IO

''' <summary>
''' Drives the playlist: filling it from tracks and covers, moving and removing rows, saving and
''' loading it, the random fill, and the tip over a row.
''' </summary>
Public Class PlaylistTests
    Inherits FormTest

    <Fact>
    Public Sub DoubleClickingATrack_MakesAPlaylistOfIt_WithItsTagAndCover()
        Dim f As fMediaBox = OpenWithAlbum()
        SelectNode(f, "A", "Abba", "Gold")
        Dim oTrack As ListViewItem = f.lvwTracks.Items.Cast(Of ListViewItem).Single(Function(t) t.Text = "02 Waterloo.mp3")
        oTrack.Selected = True

        ' Double-clicking one track replaces the three album rows with that track alone.
        Raise(f.lvwTracks, "DoubleClick")

        ' The columns are artist, title, duration as mm:ss, the file from the track's Tag, the
        ' cover as the album node's Tag plus "\cover.jpg", and "artist - album".
        Assert.Equal({"Abba|Waterloo|00:02|" & CStr(oTrack.Tag) & "|" & CStr(f.treeAlbums.SelectedNode.Tag) & "\cover.jpg|Abba - Gold"}, Rows(f))
        Assert.Equal(New Size(8, 8), f.picCurrentCover.Image.Size)
        Assert.Equal("Waterloo", f.lblNormalTrackName.Text)
    End Sub

    <Fact>
    Public Sub TheAddButtonAndTheCover_AddTheSelectedTracksAndTheWholeAlbum()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        SelectNode(f, "B", "Blur", "Parklife")
        f.lvwTracks.Items(0).Selected = True
        Click(f.picAddToPlaylistUp)
        SelectNode(f, "A", "Aha", "Hunting")
        f.lvwTracks.Items.Cast(Of ListViewItem).Single(Function(t) t.Text = "01 Take On Me.mp3").Selected = True
        Click(f.picAddToPlaylistUp)

        SelectNode(f, "A", "Abba", "Gold")
        ' The rows add up to 1 + 1 + 3 = 5, and each one is appended to the player's list too.
        Raise(f.picAlbumCover, "DoubleClick")

        Assert.Equal(5, f.lvwPlaylist.Items.Count)
        Assert.True(InStep(f))
        ' An "&" shows as "&&" where a label would take it for an access key.
        Assert.StartsWith("Blur|Girls & Boys|00:02|", Rows(f)(0))
        Assert.Equal("Girls && Boys", f.lblNormalTrackName.Text)
        ' A file without a tag gives empty fields.
        Assert.StartsWith("||00:02|", Rows(f)(1))
        ' Only Gold's rows carry Abba and its album; the untagged Aha row does not.
        Assert.Equal(3, Rows(f).Count(Function(r) r.StartsWith("Abba|") AndAlso r.EndsWith("|Abba - Gold")))
    End Sub

    <Fact>
    Public Sub ThePlaylist_IsMovedAndRemovedFrom_InStepWithThePlayer()
        Dim f As fMediaBox = OpenWithAlbum()
        Dim sRows() As String = Rows(f)

        f.lvwPlaylist.Items(0).Selected = True
        Click(f.picMoveDownDown)
        ' Move down swaps the first two rows in the player's list as well.
        Assert.Equal({sRows(1), sRows(0), sRows(2)}, Rows(f))
        Assert.True(InStep(f))
        ' The playing track stays bold where it moves to.
        Assert.Equal(1, CurrentRow(f))
        Click(f.picMoveUpDown)
        Assert.Equal(sRows, Rows(f))
        Assert.Equal(0, CurrentRow(f))

        ' Removing the rows around the playing track leaves it current, at its new index.
        Click(f.picNormalNextUp)
        f.lvwPlaylist.SelectedItems.Clear()
        f.lvwPlaylist.Items(2).Selected = True
        Click(f.picRemoveSelectedDown)
        f.lvwPlaylist.Items(0).Selected = True
        Raise(f.lvwPlaylist, "KeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Equal({sRows(1)}, Rows(f))
        Assert.True(InStep(f))
        ' Pause and play resume the same item, which the bold row still marks.
        Click(f.picNormalPauseUp)
        Click(f.picNormalPlayUp)
        Assert.Equal(0, CurrentRow(f))

        Click(f.picRemoveAllDown)
        Assert.Empty(Rows(f))
        ' Removing all stops the player and leaves it with no current item.
        Assert.Null(f.mediaPlayerObj.currentMedia)
        Assert.False(f.picCurrentCover.Visible)
        ' With no track left, a click on the progress bar or on shuffle changes nothing else.
        Raise(f.picProgress, "MouseDown")
        Raise(f.picProgressPeek, "MouseDown")
        Raise(f.picRandomOffDown, "MouseDown")
        Raise(f.picRandomOnDown, "MouseDown")
        ' The off press followed by the on press leaves shuffle off, with its off picture shown.
        Assert.True(f.picRandomOffUp.Visible)
    End Sub

    <Fact>
    Public Sub RemovingTheLastTrack_EmptiesTheDisplay()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        SelectNode(f, "B", "Blur", "Parklife")
        f.lvwTracks.Items(0).Selected = True
        Raise(f.lvwTracks, "DoubleClick")

        f.lvwPlaylist.Items(0).Selected = True
        Raise(f.lvwPlaylist, "KeyDown", New KeyEventArgs(Keys.Delete))

        Assert.Equal("", f.lblNormalTrackName.Text)
        Assert.Equal("", f.lblNormalAlbumName.Text)
        Assert.False(f.picCurrentCover.Visible)
        Assert.Equal(Microsoft.MediaPlayer.Interop.WMPPlayState.wmppsStopped, PlayState(f))
    End Sub

    <Fact>
    Public Sub ASavedPlaylist_HoldsTrackAndCoverLines_AndLoadsBackToTheSameRows()
        Dim f As fMediaBox = OpenWithAlbum()
        Dim sRows() As String = Rows(f)
        Dim sFile As String = Path.Combine(TempFolder(), "gold.mpl")

        AnswerDialog(sFile)
        ' Queued before the click, since the save dialog is modal and the file name is typed into
        ' it.
        Click(f.picSavePlaylistDown)

        Assert.Equal(f.lvwPlaylist.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(3).Text & "|" & r.SubItems(4).Text),
                     File.ReadAllLines(sFile))
        Click(f.picRemoveAllDown)
        AnswerDialog(sFile)
        Click(f.picLoadPlaylistDown)
        Assert.Equal(sRows, Rows(f))
        Assert.True(InStep(f))

        ' A cover deleted since the save leaves the default picture.
        Click(f.picRemoveAllDown)
        ' Column 4 holds the cover path written with "\", which is turned into "/" for
        ' File.Delete.
        File.Delete(sRows(0).Split("|"c)(4).Replace("\"c, "/"c))
        AnswerDialog(sFile)
        Click(f.picLoadPlaylistDown)
        Assert.Equal(3, f.lvwPlaylist.Items.Count)
        ' All three rows still load, and the current cover falls back to the image list's size.
        Assert.Equal(f.imgListAlbumCover.ImageSize, f.picCurrentCover.Image.Size)
    End Sub

    <Fact>
    Public Sub RandomAll_AddsTracksFromTheWholeLibrary_WhileItsLabelShows()
        Dim sLibrary As String = MakeLibrary()
        Dim f As fMediaBox = OpenMainWindow(sLibrary)
        Dim bLabelShown As Boolean = False
        ' The label is hidden again by the end, so a Paint handler records that it was drawn in
        ' the meantime.
        AddHandler f.lblRandomTracks.Paint, Sub() bLabelShown = True

        Raise(f.picRandomAllOffDown, "MouseDown")

        Assert.True(bLabelShown)
        Assert.False(f.lblRandomTracks.Visible)
        ' All six playable files of the library, each once, and each with its own folder's cover.
        Dim sTracks() As String = f.lvwPlaylist.Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(3).Text).ToArray()
        ' Six playable files: three in Gold, the mp3 and the avi in Hunting, and one in Parklife.
        ' cover.jpg and the empty "#" folder add none.
        Assert.Equal(6, sTracks.Distinct().Count())
        Assert.All(sTracks, Sub(t) Assert.StartsWith(sLibrary.TrimEnd("\"c), t))
        ' Gold is the only folder with a cover.jpg, so exactly its rows end with one.
        Assert.All(f.lvwPlaylist.Items.Cast(Of ListViewItem), Sub(r) Assert.Equal(r.SubItems(3).Text.Contains("Gold"), r.SubItems(4).Text.EndsWith("cover.jpg")))
        Raise(f.picRandomAllOnDown, "MouseDown")
        Assert.Equal(6, f.lvwPlaylist.Items.Count)
        Assert.True(f.picRandomAllOffUp.Visible)

        ' A music folder that is not there adds nothing.
        mMediaBox.gMP3Path = sLibrary & "gone\"
        Raise(f.picRandomAllOffDown, "MouseDown")
        Assert.Equal(6, f.lvwPlaylist.Items.Count)
    End Sub

    <Fact>
    Public Sub ReleasingTheMouseOverARow_ShowsItsTrackInformation()
        Dim f As fMediaBox = OpenWithAlbum()
        Dim oRow As ListViewItem = f.lvwPlaylist.Items(1)

        ' The release falls inside row 1's bounds, so the tip is for that row.
        Raise(f.lvwPlaylist, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, oRow.Bounds.X + 5, oRow.Bounds.Y + 2, 0))

        ' The tip window Mono shows, with its text.
        Dim oTip As Control = GetType(ToolTip).GetField("tooltip_window", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f.ttTrackInfo)
        Assert.True(oTip.Visible)
        ' Four lines joined by CR LF: the artist, the title, the artist-and-album line and the
        ' duration.
        Assert.Equal("Abba" & vbCrLf & oRow.SubItems(1).Text & vbCrLf & "Abba - Gold" & vbCrLf & oRow.SubItems(2).Text, oTip.Text)
    End Sub

End Class

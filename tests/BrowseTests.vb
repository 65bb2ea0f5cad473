''' <summary>
''' Checks how the letter buttons, the quick-search folder pick and the album tree fill the artist
''' tree, the track list and the cover of the main window. Each test runs on a fresh library from
''' MakeLibrary.
''' </summary>
Public Class BrowseTests
    Inherits FormTest

    ''' <summary>
    ''' Captions in tree order, so the assertions check order as well as content.
    ''' </summary>
    Private Function Texts(ByVal oNodes As TreeNodeCollection) As String()
        Return oNodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToArray()
    End Function

    <Fact>
    Public Sub ALetterButton_ListsItsArtistsWithTheirAlbums()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())

        Click(f.picA)

        Assert.Equal({"Abba", "Aha"}, Texts(f.treeAlbums.Nodes))
        Assert.Equal({"Gold"}, Texts(f.treeAlbums.Nodes(0).Nodes))
        Click(f.picHash)
        ' The "#" folder is empty, so its button clears the A list and adds nothing.
        Assert.Empty(Texts(f.treeAlbums.Nodes))
    End Sub

    <Fact>
    Public Sub QuickSearch_BuildsTheTreeFromTheFolderPicked()
        Dim sLibrary As String = MakeLibrary()
        Dim f As fMediaBox = OpenMainWindow(sLibrary)
        SelectNode(f, "A", "Abba", "Gold")
        ' Queued before the click because the folder dialog is modal. The path is the library root
        ' without its trailing "\", plus "/B".
        AnswerDialog(sLibrary.TrimEnd("\"c) & "/B")

        Click(f.picQuickSearch)

        Assert.Equal({"Blur"}, Texts(f.treeAlbums.Nodes))
        Assert.Equal({"Parklife"}, Texts(f.treeAlbums.Nodes(0).Nodes))
        Assert.Empty(f.lvwTracks.Items)
    End Sub

    <Fact>
    Public Sub SelectingAnAlbum_ListsItsPlayableTracksAndShowsItsCover()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())

        SelectNode(f, "A", "Abba", "Gold")

        Assert.Equal({"01 Dancing Queen.mp3", "02 Waterloo.mp3", "03 SOS.mp3"},
                     f.lvwTracks.Items.Cast(Of ListViewItem).Select(Function(t) t.Text).OrderBy(Function(t) t))
        ' cover.jpg is not listed, and each of the three mp3 rows gets image 1.
        Assert.All(f.lvwTracks.Items.Cast(Of ListViewItem), Sub(t) Assert.Equal(1, t.ImageIndex))
        Assert.True(f.picAlbumCover.Visible)
        Assert.Equal(New Size(8, 8), f.picAlbumCover.Image.Size)
    End Sub

    <Fact>
    Public Sub AnAlbumWithoutCover_ShowsTheDefaultOne_AndMarksItsVideo()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())

        SelectNode(f, "A", "Aha", "Hunting")

        Assert.Equal(2, f.lvwTracks.Items.Cast(Of ListViewItem).Single(Function(t) t.Text = "02 Clip.avi").ImageIndex)
        ' Hunting has no cover.jpg, so the default picture shows at the image list's size.
        Assert.Equal(f.imgListAlbumCover.ImageSize, f.picAlbumCover.Image.Size)
        SelectNode(f, "A", "Aha")
        Assert.False(f.picAlbumCover.Visible)
    End Sub

End Class

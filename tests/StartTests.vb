
''' <summary>
''' Exercises the media player's startup path, its settings dialog, the about and close dialogs, and
''' dragging the main window. Each test builds a music library with MakeLibrary and registers a
''' WhenShown handler for each dialog before the click that opens it. The handler drives the
''' dialog's controls and captures what it saw into locals, which the test asserts on after the
''' click returns, together with stored settings and globals in mMediaBox.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub Start_WithAMusicFolder_OpensTheMainWindowInNormalMode()
        Dim bAskedForSetUp As Boolean = False
        ' The flag only turns true if the no-settings prompt appears, and closing the prompt lets
        ' startup carry on, so the assertion below can fail cleanly.
        WhenShown(Of fNoSettings)(Sub(d)
                                      bAskedForSetUp = True
                                      d.Close()
                                  End Sub)

        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())

        Assert.False(bAskedForSetUp)
        Assert.True(f.Visible)
        Assert.False(f.pnlMiniMode.Visible)
        ' Normal mode keeps the mini-mode panel hidden and shows the playlist at 8 points.
        Assert.Equal(8, f.lvwPlaylist.Font.SizeInPoints)
    End Sub

    <Fact>
    Public Sub FirstStart_WithoutAMusicFolder_OffersSetUpThenTheSettings()
        Dim sLibrary As String = MakeLibrary()
        ' Clearing the stored MP3 path makes this a first start, so the setup prompt appears and
        ' its set-up button opens fSettings.
        SetSetting("MP3Path", "")
        WhenShown(Of fNoSettings)(Sub(d) Click(d.picSetUpOff))
        WhenShown(Of fSettings)(Sub(s)
                                    s.txtMP3Path.Text = sLibrary
                                    s.txtPlaylistPath.Text = sLibrary
                                    Click(s.picSaveCloseOff)
                                End Sub)

        Dim f As New fMediaBox
        f.Show()

        Assert.Equal(sLibrary, mMediaBox.gMP3Path)
        Assert.Equal(sLibrary, GetSetting("MP3Path"))
        Click(f.picA)
        ' Showing the album view proves the saved path is in use: the tree holds two top-level
        ' nodes for the library built above.
        Assert.Equal(2, f.treeAlbums.Nodes.Count)
    End Sub

    <Fact>
    Public Sub Settings_SaveAndClose_WritesThePathsAndTickedTypes()
        Dim sLibrary As String = MakeLibrary()
        Dim sPlaylists As String = TempFolder()
        Dim f As fMediaBox = OpenMainWindow(sLibrary)
        WhenShown(Of fSettings)(Sub(s)
                                    ' The "..." button browses for the folder.
                                    AnswerDialog(sPlaylists)
                                    ' The answer is queued before the browse button is raised, so
                                    ' the folder browser returns sPlaylists.
                                    Raise(s.btnPlaylistPath, "Click")
                                    s.chkWAV.Checked = False
                                    s.chkASF.Checked = False
                                    Click(s.picSaveCloseOff)
                                End Sub)

        Click(f.picSettings)

        ' Saving appends a trailing backslash to the browsed folder. With WAV and ASF unticked,
        ' the audio list is "mp3|wma", and the combined array has five types, audio first.
        Assert.Equal(sPlaylists & "\", GetSetting("PlaylistPath"))
        Assert.Equal(sPlaylists & "\", mMediaBox.gPlaylistPath)
        Assert.Equal("mp3|wma", GetSetting("AudioFileTypes"))
        Assert.Equal("mpg|mpeg|avi", GetSetting("VideoFileTypes"))
        Assert.Equal({"mp3", "wma", "mpg", "mpeg", "avi"}, mMediaBox.saAllFileTypes)
    End Sub

    <Fact>
    Public Sub Settings_AnEmptyPath_IsRefusedWithAMessage()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        Dim fMessage As Func(Of String) = Nothing
        Dim bStillOpen As Boolean
        WhenShown(Of fSettings)(Sub(s)
                                    ' The message answer is set up before the click, and fMessage
                                    ' reads the captured text afterwards.
                                    fMessage = AnswerMessage()
                                    s.txtPlaylistPath.Text = ""
                                    Click(s.picSaveCloseOff)
                                    ' Pumping briefly lets the refusal run before checking that
                                    ' the form stayed open. The handler then closes the form
                                    ' itself.
                                    Pump(0.3)
                                    bStillOpen = s.Visible
                                    s.Close()
                                End Sub)

        Click(f.picSettings)

        Assert.Equal("Please enter a path for both MP3's and Playlists", fMessage())
        Assert.True(bStillOpen)
        Assert.NotEqual("", GetSetting("PlaylistPath"))
    End Sub

    <Fact>
    Public Sub About_Opens_AndAClickClosesIt()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        Dim sShown As String = Nothing
        WhenShown(Of fAbout)(Sub(a)
                                 sShown = a.lblAbout.Text
                                 ' Clicking the label is how the about box closes.
                                 Raise(a.lblAbout, "Click")
                             End Sub)

        Click(f.picAbout)

        Assert.StartsWith("Mediabox" & vbCrLf & "Version ", sShown)
    End Sub

    <Fact>
    Public Sub Close_AsksFirst_AndYesEndsTheProgram()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        WhenShown(Of fClose)(Sub(c) Click(c.picNoOff))
        ' Answering No leaves the main window shown and enabled. The Yes click below disposes it.
        Click(f.picClose)
        Assert.True(f.Visible)
        Assert.True(f.Enabled)

        WhenShown(Of fClose)(Sub(c) Click(c.picYesOff))
        Click(f.picClose)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheWindow_IsDraggedByItsSurface()
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        Dim oStart As Point = f.Location

        ' The drag follows the mouse delta: from (100,40) to (110,45) moves the window by +10,+5.
        ' The move after MouseUp has no button held and must not move it further.
        Raise(f, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 40, 0))
        Raise(f, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 110, 45, 0))
        Raise(f, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 110, 45, 0))
        Raise(f, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 150, 80, 0))

        Assert.Equal(New Point(oStart.X + 10, oStart.Y + 5), f.Location)
    End Sub

End Class

Option Explicit On

Imports System.IO

Partial Public Class fMediaBox
    Inherits System.Windows.Forms.Form

    ' ========================================================================
    ' Various media player functions
    ' ========================================================================

#Region "Media player functions"


    ' *****************************************************************
    ' Procedure   : mediaPlayerObj_CurrentItemChange
    ' Purpose     : When a new media item is opened (via autoplay, double click etc.)
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub mediaPlayerObj_CurrentItemChange(ByVal sender As System.Object, ByVal e As AxMicrosoft.MediaPlayer.Interop._WMPOCXEvents_CurrentItemChangeEvent) Handles mediaPlayerObj.CurrentItemChange
        Dim bVideo As Boolean
        Dim sTrackToPlay As String

        ' The source URL is the key used to find the playlist row. Its last three characters also
        ' decide whether the track is treated as video.
        sTrackToPlay = mediaPlayerObj.currentMedia.sourceURL

        ' Return if there are no tracks in the playlist
        If lvwPlaylist.Items.Count = 0 Then Return


        ' Get current index
        m_iCurrentTrackIndex = GetCurrentPlayingTrackIndex(sTrackToPlay)

        ' Go through a list of different tasks required when the track changes
        ' e.g. highlight in bold the current track.

        ' Checks to see if the index is first in the list
        If m_iCurrentTrackIndex > 0 Then
            ' Each button is a stack of images in the same place, and BringToFront picks which one
            ' shows. The pic... set is for the larger view and the picNormal... set is for the
            ' normal screen.
            picPrevUp.BringToFront()
            picNormalPrevUp.BringToFront()
        Else
            ' If at the start of the current playlist, set the previous image to the disabled one.

            picPrevDisabled.BringToFront()

            ' Check to see if mode is not on random, then set the image to disabled.
            ' This just helps to ensure that they do not just keep clicking, and
            ' it is easier to see when you get to the start of the playlist.                
            If Not m_bRandomMode Then
                ' In shuffle mode the normal previous button stays enabled even at the first row,
                ' because the player may move to any track.
                picNormalPrevDisabled.BringToFront()
            End If
        End If

        ' Make the current playing track visible in the listview display
        lvwPlaylist.Items(m_iCurrentTrackIndex).EnsureVisible()

        ' Display current cover in PictureBox! If it hasn't a cover at this time...display default cover.
        DisplayCurrentCover(lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(4).Text)

        ' Checks to see if the index is last in the list
        If Not (m_iCurrentTrackIndex = lvwPlaylist.Items.Count - 1) Then

            ' Under shuffle the next row is not what plays next, so the next cover is only updated
            ' in normal order.
            If Not m_bRandomMode Then
                DisplayNextCover(lvwPlaylist.Items(m_iCurrentTrackIndex + 1).SubItems(4).Text)

            End If


            picNextUp.BringToFront()
            picNormalNextUp.BringToFront()

        Else
            ' If at the end of the current playlist, hide the cover display!!                

            picNextCover.Visible = False
        End If

        ' Check to see if the current track is a video file
        ' If it is then expand the player window
        bVideo = IsVideoFile(Strings.Right(sTrackToPlay, 3))
        ' Only the last three characters are compared. "clip.mpeg" is tested as "peg", so entries
        ' in saVideoFileTypes must be in that three-letter form.
        If bVideo Then
            MaximisePlayer()
        Else
            MinimisePlayer()
        End If

        ' Change text of full based screen to show the current track name in progress
        lblTrackName.Text = lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(1).Text
        lblAlbumName.Text = lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(5).Text

        ' Change normal screen tracks and album names, and handle the
        ' situation where there is an & in the name - else it renders the
        ' following letter as a focus letter.
        If lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(1).Text <> "" Then
            lblNormalTrackName.Text = lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(1).Text.Replace("&", "&&")
        Else
            lblNormalTrackName.Text = lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(1).Text
        End If

        lblNormalAlbumName.Text = lvwPlaylist.Items(m_iCurrentTrackIndex).SubItems(5).Text

        ' Bold the current playing track in the playlist
        BoldCurrentTrack()

    End Sub


    ' *****************************************************************
    ' Procedure   : IsVideoFile
    ' Purpose     : Checks if the file is a video file
    ' Parameters  : Filetype from the filename
    ' Returns     : Boolean value
    ' Notes       :
    ' *****************************************************************
    Private Function IsVideoFile(ByVal sTrackExtension As String) As Boolean
        Dim iCounter As Integer

        ' Exact string match against each entry. An empty table makes every file count as audio.
        For iCounter = 0 To mMediaBox.saVideoFileTypes.Length - 1

            If mMediaBox.saVideoFileTypes(iCounter) = sTrackExtension Then
                Return True
            End If

        Next

        Return False

    End Function

#End Region


#Region "Playlist events and display functions"


    ' ========================================================================
    ' Various playlist functions
    ' ========================================================================


    ' *****************************************************************
    ' Procedure   : lvwPlaylist_KeyDown
    ' Purpose     : Keyboard handling when on the playlist
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub lvwPlaylist_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwPlaylist.KeyDown

        ' The For bound is evaluated once, so the loop runs once for each row selected at the
        ' start. Each pass removes whichever row is now first in the selection.
        Dim iCounter As Integer

        ' Check if the delete key was pressed
        ' then remove item(s) from list and Media Player list
        If e.KeyValue = System.Windows.Forms.Keys.Delete Then

            ' Go through each of the selected items.
            For iCounter = 0 To lvwPlaylist.SelectedItems.Count - 1

                ' Always remove item from index 0!!!
                ' As list updates with each item removed, the index number reduces.
                ' i.e. removing index 2 will automatically change index 3 to index 2.
                ' So, just remove list item of index 0!!!
                RemoveFromPlaylist(lvwPlaylist.SelectedItems(0).Index)

            Next

        End If

    End Sub


    ' *****************************************************************
    ' Procedure   : picNormalPlayUp_MouseDown
    ' Purpose     : Plays track and switches play to pause button
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picNormalPlayUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalPlayUp.MouseDown

        picNormalPlayDown.BringToFront()

    End Sub

    ''' <summary>
    ''' Mouse capture stays with the control that took the MouseDown, so this MouseUp fires here
    ''' even though the down image was brought in front of it.
    ''' </summary>
    Private Sub picNormalPlayUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalPlayUp.MouseUp, picPlayUp.MouseUp

        ' Play track.
        ' Only if list is not empty!
        mediaPlayerObj.settings.volume = m_iVolumeLevel
        ' The volume last set by the level buttons or saved when pausing is applied again before
        ' play resumes. It is a 0 to 100 value. With an empty list only the images change.
        If lvwPlaylist.Items.Count > 0 Then mediaPlayerObj.Ctlcontrols.play()

        ' Allocate buttons back again
        picNormalPauseUp.BringToFront()
        picPauseUp.BringToFront()

    End Sub


    ' *****************************************************************
    ' Procedure   : picNormalPauseUp_MouseDown
    ' Purpose     : Pauses track and switches pause to play button
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picNormalPauseUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalPauseUp.MouseDown

        picNormalPauseDown.BringToFront()

    End Sub

    Private Sub picNormalPauseUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalPauseUp.MouseUp, picPauseUp.MouseUp
        ' Pause
        ' Only if list is not empty!
        m_iVolumeLevel = mediaPlayerObj.settings.volume
        If lvwPlaylist.Items.Count > 0 Then mediaPlayerObj.Ctlcontrols.pause()

        ' After a pause the play image goes on top, so the next click resumes playback.
        picNormalPlayUp.BringToFront()
        picPlayUp.BringToFront()

    End Sub


    ' *****************************************************************
    ' Procedure   : picNormalStopUp_MouseDown
    ' Purpose     : Stops track and switches pause to play button
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picNormalStopUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalStopUp.MouseDown

        picNormalStopDown.BringToFront()
    End Sub

    Private Sub picNormalStopUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalStopUp.MouseUp, picStopUp.MouseUp

        ' Stop track
        mediaPlayerObj.Ctlcontrols.stop()

        ' Stopping restores the unpressed stop image and puts the play image on top of the pause
        ' image.
        picNormalStopUp.BringToFront()
        picStopUp.BringToFront()
        picNormalPlayUp.BringToFront()
        picPlayUp.BringToFront()

    End Sub


    ' *****************************************************************
    ' Procedure   : picNormalNextUp_MouseDown
    ' Purpose     : Plays next track
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picNormalNextUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalNextUp.MouseDown

        picNormalNextDown.BringToFront()

    End Sub

    Private Sub picNormalNextUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalNextUp.MouseUp, picNextUp.MouseUp

        ' Play next track
        ' When you play the next track via the media player object
        ' it will automatically handle the mediaPlayerobj_CurrentItemChange event
        mediaPlayerObj.Ctlcontrols.next()

        ' If we are not at the end of the list, then
        If m_iCurrentTrackIndex <> lvwPlaylist.Items.Count - 1 Then
            ' m_iCurrentTrackIndex is the index that CurrentItemChange keeps up to date. The next
            ' arrow is only disabled at the last row when shuffle is off.
            picNormalNextUp.BringToFront()
            picNextUp.BringToFront()
        Else
            ' If at the end of the current playlist, set the next image to the disabled one.
            ' Check to see if mode is not on random, then set the image to disabled.
            ' This just helps to ensure that they do not just keep clicking, and
            ' it is easier to see when you get to the end of the playlist.                
            If Not m_bRandomMode Then
                picNormalNextDisabled.BringToFront()
                picNextDisabled.BringToFront()
            End If
        End If

    End Sub


    ' *****************************************************************
    ' Procedure   : picNormalPrevUp_MouseDown
    ' Purpose     : Plays last track
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picNormalPrevUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalPrevUp.MouseDown
        picNormalPrevDown.BringToFront()

    End Sub

    Private Sub picNormalPrevUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNormalPrevUp.MouseUp, picPrevUp.MouseUp

        ' Play previous track
        mediaPlayerObj.Ctlcontrols.previous()

        ' If we are not at the beginning of the list, then            
        If m_iCurrentTrackIndex > 0 Then

            picNormalPrevUp.BringToFront()
            picPrevUp.BringToFront()
        Else
            ' If at the start of the current playlist, set the previous image to the disabled one.
            ' Check to see if mode is not on random, then set the image to disabled.
            ' This just helps to ensure that they do not just keep clicking, and
            ' it is easier to see when you get to the start of the playlist.                
            If Not m_bRandomMode Then
                picNormalPrevDisabled.BringToFront()
                picPrevDisabled.BringToFront()
            End If
        End If

    End Sub


    ' *****************************************************************
    ' Procedure   : lvwPlaylist_DoubleClick
    ' Purpose     : Double click on item to play it
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub lvwPlaylist_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwPlaylist.DoubleClick

        ' Play selected track        
        Dim iMedia As Microsoft.MediaPlayer.Interop.IWMPMedia

        ' The ListView row index is used directly as the Windows Media Player playlist index, so
        ' row n of lvwPlaylist and item n of currentPlaylist must always be the same track. Every
        ' reorder, add or removal has to change both lists in the same way.
        iMedia = mediaPlayerObj.currentPlaylist.Item(lvwPlaylist.SelectedItems(0).Index)
        mediaPlayerObj.Ctlcontrols.playItem(iMedia)

        ' After this, Delete and the move buttons act on nothing until a row is selected again.
        lvwPlaylist.SelectedItems.Clear()

    End Sub


    ' *****************************************************************
    ' Procedure   : lvwPlaylist_MouseUp
    ' Purpose     : Shows the track information of the row under the mouse
    ' Parameters  :
    ' Returns     :
    ' Notes       : SubItems(5) is the playlist's "artist - album" text, with each "&" doubled.
    ' The tip shows below the row, where it cannot take the second click of a double click.
    ' *****************************************************************
    Private Sub lvwPlaylist_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvwPlaylist.MouseUp

        Dim lvwItem As ListViewItem = lvwPlaylist.GetItemAt(e.X, e.Y)

        If lvwItem Is Nothing Then Return

        ttTrackInfo.Show(lvwItem.Text & vbCrLf & lvwItem.SubItems(1).Text & vbCrLf & _
            lvwItem.SubItems(5).Text.Replace("&&", "&") & vbCrLf & lvwItem.SubItems(2).Text, lvwPlaylist, e.X, lvwItem.Bounds.Bottom, ttTrackInfo.AutoPopDelay)

    End Sub


    Private Sub picRandomOffUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomOffUp.MouseEnter

        picRandomOffDown.BringToFront()

    End Sub

    ''' <summary>
    ''' When the mouse enters the Up image, the Down image is brought in front of it. The Down image
    ''' then gets the mouse, so the leave handler and the click handler are wired to the Down image.
    ''' </summary>
    Private Sub picRandomOffDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomOffDown.MouseLeave

        picRandomOffUp.BringToFront()

    End Sub

    Private Sub picRandomOnUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomOnUp.MouseEnter

        picRandomOnDown.BringToFront()

    End Sub

    Private Sub picRandomOnUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomOnDown.MouseLeave

        picRandomOnUp.BringToFront()

    End Sub

    Private Sub picRandomOnDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomOnDown.MouseLeave

        picRandomOnUp.BringToFront()

    End Sub

    ''' <summary>
    ''' m_bRandomMode mirrors the player's shuffle setting. The arrow handlers read this flag and do
    ''' not query the player, so both must always be set together.
    ''' </summary>
    Private Sub picRandomOffDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRandomOffDown.MouseDown

        mediaPlayerObj.settings.setMode("shuffle", True)
        picRandomOnUp.BringToFront()
        picRandomOffUp.Visible = False
        picRandomOnUp.Visible = True
        picRandomOnDown.BringToFront()

        m_bRandomMode = True

        ' Normal screen arrows - if jump to track        
        picNormalPrevUp.BringToFront()
        ' With shuffle on, any track can come next, so both arrows are enabled whatever the
        ' current position.
        picNormalNextUp.BringToFront()
    End Sub

    Private Sub picRandomOnDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRandomOnDown.MouseDown

        mediaPlayerObj.settings.setMode("shuffle", False)
        picRandomOffUp.BringToFront()
        picRandomOnUp.Visible = False
        picRandomOffUp.Visible = True
        picRandomOffDown.BringToFront()

        ' With shuffle off, the arrows are disabled again at the playlist edges. In the middle of
        ' the list they keep the enabled state set when shuffle was turned on.
        m_bRandomMode = False
        ' With no track loaded, as after Remove all, there is no position to check.
        If mediaPlayerObj.currentMedia Is Nothing Then Exit Sub

        ' Normal screen arrows - if index is 0, then disable prevtrack
        If GetCurrentPlayingTrackIndex(mediaPlayerObj.currentMedia.sourceURL) = 0 Then picNormalPrevDisabled.BringToFront()

        ' Normal screen arrows - if index is last item, then disable nexttrack
        If GetCurrentPlayingTrackIndex(mediaPlayerObj.currentMedia.sourceURL) = lvwPlaylist.Items.Count - 1 Then picNormalNextDisabled.BringToFront()
    End Sub

    Private Sub picRandomAllOffUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomAllOffUp.MouseEnter
        picRandomAllOffDown.BringToFront()

    End Sub

    Private Sub picRandomAllOffDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomAllOffDown.MouseLeave
        picRandomAllOffUp.BringToFront()

    End Sub

    Private Sub picRandomAllOnUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomAllOnUp.MouseEnter
        picRandomAllOnDown.BringToFront()

    End Sub

    Private Sub picRandomAllOnDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRandomAllOnDown.MouseLeave
        picRandomAllOnUp.BringToFront()

    End Sub

    ''' <summary>
    ''' Random All adds RANDOM_ALL_TRACKS playable tracks, picked at random from the whole library
    ''' under gMP3Path, each with its own folder for the cover. Turning it off leaves the playlist.
    ''' </summary>
    Private Sub picRandomAllOffDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRandomAllOffDown.MouseDown

        Dim lstTracks As New List(Of String)
        Dim oRandom As New Random
        Dim sTrack As String
        Dim iCount As Integer
        Dim iIndex As Integer

        picRandomAllOnUp.BringToFront()
        picRandomAllOffUp.Visible = False
        picRandomAllOnUp.Visible = True
        picRandomAllOnDown.BringToFront()

        lblRandomTracks.Visible = True
        lblRandomTracks.BringToFront()
        lblRandomTracks.Refresh()

        ' A music folder that is not there (a drive not plugged in) gives no tracks.
        For Each sTrack In If(Directory.Exists(gMP3Path), Directory.GetFiles(gMP3Path, "*", SearchOption.AllDirectories), {})
            If IsFileExtensionOK(Strings.Right(sTrack, 3)) Then lstTracks.Add(sTrack)
        Next

        For iCount = 1 To Math.Min(RANDOM_ALL_TRACKS, lstTracks.Count)
            iIndex = oRandom.Next(lstTracks.Count)
            AddToPlaylist(lstTracks(iIndex), Path.GetDirectoryName(lstTracks(iIndex)))
            lstTracks.RemoveAt(iIndex)
        Next

        lblRandomTracks.Visible = False

    End Sub

    Private Sub picRandomAllOnDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRandomAllOnDown.MouseDown

        picRandomAllOffUp.BringToFront()
        picRandomAllOnUp.Visible = False
        picRandomAllOffUp.Visible = True
        picRandomAllOffDown.BringToFront()

    End Sub

    Private Sub picRepeatOffUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRepeatOffUp.MouseEnter
        picRepeatOffDown.BringToFront()

    End Sub

    Private Sub picRepeatOffDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRepeatOffDown.MouseLeave
        picRepeatOffUp.BringToFront()

    End Sub

    Private Sub picRepeatOnUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRepeatOnUp.MouseEnter
        picRepeatOnDown.BringToFront()

    End Sub

    Private Sub picRepeatOnUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRepeatOnDown.MouseLeave
        picRepeatOnUp.BringToFront()

    End Sub

    Private Sub picRepeatOnDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRepeatOnDown.MouseLeave
        picRepeatOnUp.BringToFront()

    End Sub

    Private Sub picRepeatOffDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRepeatOffDown.MouseDown

        ' The player's "loop" mode repeats the playlist. This handler only keeps the repeat images
        ' in step with that setting.
        mediaPlayerObj.settings.setMode("loop", True)
        picRepeatOnUp.BringToFront()
        picRepeatOffUp.Visible = False
        picRepeatOnUp.Visible = True
        picRepeatOnDown.BringToFront()

    End Sub

    Private Sub picRepeatOnDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRepeatOnDown.MouseDown

        mediaPlayerObj.settings.setMode("loop", False)
        picRepeatOffUp.BringToFront()
        picRepeatOnUp.Visible = False
        picRepeatOffUp.Visible = True
        picRepeatOffDown.BringToFront()

    End Sub

    ''' <summary>
    ''' Moves the first selected playlist row one place up or down. The ListView and the player
    ''' playlist are both moved, so their indexes stay matched. Only the Text of each subitem is
    ''' swapped. The ListViewItem objects stay where they are, so the Tag, Font and other item
    ''' properties stay with the row position and do not travel with the track. At least one row
    ''' must be selected when this is called.
    ''' </summary>
    Private Sub MoveListViewItem(ByVal MoveUp As Boolean)

        Dim strSwapValue As String
        Dim iIndex As Integer


        ' Original index of list view track
        Dim iOldIndex As Integer

        iOldIndex = lvwPlaylist.SelectedItems(0).Index

        If MoveUp Then

            ' If the track is at the top of the list then exit!
            If iOldIndex = 0 Then Return

            ' Switch index of tracks in ListView
            For iIndex = 0 To lvwPlaylist.Items(iOldIndex).SubItems.Count - 1

                ' Three-step swap through strSwapValue, done for each column. With rows 2 and 3,
                ' row 2 gets row 3's texts and row 3 gets row 2's.
                strSwapValue = lvwPlaylist.Items(iOldIndex - 1).SubItems(iIndex).Text
                lvwPlaylist.Items(iOldIndex - 1).SubItems(iIndex).Text = lvwPlaylist.Items(iOldIndex).SubItems(iIndex).Text
                lvwPlaylist.Items(iOldIndex).SubItems(iIndex).Text = strSwapValue
            Next

            ' Switch index in Window media player list
            mediaPlayerObj.currentPlaylist.moveItem(iOldIndex, iOldIndex - 1)

            ' yes, we then need selected.                    
            lvwPlaylist.Items(iOldIndex - 1).Selected = True
            ' The old row is deselected so the moved track is the only selection. Otherwise
            ' SelectedItems(0) would still point at the lower index on the next click and move the
            ' wrong row.
            lvwPlaylist.Items(iOldIndex).Selected = False

            ' Refresh ListView to display the changes
            lvwPlaylist.Refresh()

            ' Set focus to ListView            
            lvwPlaylist.Focus()

        Else

            ' If the track is at the bottom of the list then exit!
            If iOldIndex = lvwPlaylist.Items.Count - 1 Then Return

            ' Switch index of tracks in ListView
            For iIndex = 0 To lvwPlaylist.Items(iOldIndex).SubItems.Count - 1

                strSwapValue = lvwPlaylist.Items(iOldIndex + 1).SubItems(iIndex).Text
                lvwPlaylist.Items(iOldIndex + 1).SubItems(iIndex).Text = lvwPlaylist.Items(iOldIndex).SubItems(iIndex).Text
                lvwPlaylist.Items(iOldIndex).SubItems(iIndex).Text = strSwapValue
            Next

            ' Switch index in Window media player list
            mediaPlayerObj.currentPlaylist.moveItem(iOldIndex, iOldIndex + 1)

            ' yes, we then need selected.                    
            lvwPlaylist.Items(iOldIndex + 1).Selected = True
            lvwPlaylist.Items(iOldIndex).Selected = False

            ' Refresh ListView to display the changes
            lvwPlaylist.Refresh()

            ' Set focus to ListView            
            lvwPlaylist.Focus()
        End If

    End Sub

    Private Sub picMinimiseAll_Click(sender As System.Object, e As System.EventArgs) Handles picMinimiseAll.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub picAddToPlaylistUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picAddToPlaylistUp.MouseDown

        ' Draw down image
        picAddToPlaylistDown.BringToFront()

    End Sub

    Private Sub picAddToPlaylistUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picAddToPlaylistUp.MouseUp

        ' Each selected track is added with the Tag of the selected album node, so a node must be
        ' selected in treeAlbums whenever tracks are selected.
        Dim iCount As Integer

        ' Draw up image
        picAddToPlaylistUp.BringToFront()

        ' Go through each of the selected items.
        ' Although we are saying that this is multiselect = false, it is
        ' more because you can only add one track at a time to the playlist
        For iCount = 0 To lvwTracks.SelectedItems.Count - 1

            ' Add selected item to the media player playlist and the viewing listview
            AddToPlaylist(lvwTracks.SelectedItems(iCount).Tag, treeAlbums.SelectedNode.Tag)

        Next

    End Sub

    Private Sub picClose_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picClose.MouseDown

        picCloseDown.BringToFront()

    End Sub

    Private Sub picClose_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picClose.MouseUp, picCloseMini.MouseUp

        Dim frmCloser As fClose

        frmCloser = New fClose

        ' Draw up image
        picClose.BringToFront()
        picCloseMiniDown.Visible = False

        ' Show dialog window
        frmCloser.ShowDialog()

        ' Close the application if the user confirmed
        ' Only the exact string "Yes" closes the application. Any other result leaves it running.
        If frmCloser.Results = "Yes" Then CloseMediaBox()

    End Sub

    ' *****************************************************************
    ' Procedure   : picMinimiseAll_MouseDown/Up
    ' Purpose     : Minimises all windows
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picMinimiseAll_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMinimiseAll.MouseDown

        picMinimiseAllDown.BringToFront()

    End Sub

    Private Sub picMinimiseAll_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMinimiseAll.MouseUp
        picMinimiseAll.BringToFront()
        Me.WindowState = FormWindowState.Minimized
    End Sub


    Private Sub picSettings_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSettings.MouseDown

        ' Down the settings image
        picSettingsDown.BringToFront()

    End Sub

    Private Sub picSettings_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSettings.MouseUp

        Dim fSettingsForm As New fSettings

        picSettings.BringToFront()

        ' Open settings window
        fSettingsForm.ShowDialog()

    End Sub


    Private Sub picMoveDownUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMoveDownUp.MouseEnter
        picMoveDownDown.BringToFront()

    End Sub

    Private Sub picMoveDownUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMoveDownDown.MouseLeave
        picMoveDownUp.BringToFront()

    End Sub


    Private Sub picMoveDown_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMoveDownDown.MouseDown
        picMoveDownDown.BringToFront()

    End Sub

    Private Sub picMoveDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMoveDownDown.MouseUp
        ' Check to see if there are any tracks selected

        If lvwPlaylist.SelectedItems.Count > 0 Then

            ' If the selected track is the last item in the list
            If lvwPlaylist.SelectedItems(0).Index = lvwPlaylist.Items.Count - 1 Then Return

            MoveListViewItem(False)

            ' Get new current playing index as it will change if move down/move up, and bold its row
            GetCurrentPlayingTrackIndex(mediaPlayerObj.currentMedia.sourceURL)
            BoldCurrentTrack()
        End If

    End Sub

    Private Sub picMoveUpUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMoveUpUp.MouseEnter
        picMoveUpDown.BringToFront()

    End Sub

    Private Sub picMoveUpUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMoveUpDown.MouseLeave
        picMoveUpUp.BringToFront()

    End Sub

    Private Sub picMoveUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMoveUpDown.MouseDown
        picMoveUpDown.BringToFront()
    End Sub

    Private Sub picMoveUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMoveUpDown.MouseUp
        ' Check to see if there are any tracks selected
        If lvwPlaylist.SelectedItems.Count > 0 Then

            ' If the selected track is the first item in the list
            If lvwPlaylist.SelectedItems(0).Index = 0 Then Return

            MoveListViewItem(True)

            ' Get new current playing index as it will change if move down/move up, and bold its row
            GetCurrentPlayingTrackIndex(mediaPlayerObj.currentMedia.sourceURL)
            BoldCurrentTrack()
        End If
    End Sub

    Private Sub picRemoveAllUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRemoveAllUp.MouseEnter
        picRemoveAllDown.BringToFront()

    End Sub

    Private Sub picRemoveAllUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRemoveAllDown.MouseLeave
        picRemoveAllUp.BringToFront()

    End Sub

    Private Sub picRemoveAll_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRemoveAllDown.MouseDown
        picRemoveAllDown.BringToFront()

    End Sub

    Private Sub picRemoveAll_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRemoveAllDown.MouseUp
        ' Clear all tracks
        lvwPlaylist.Items.Clear()
        ' Both lists are cleared together so their indexes stay matched. The player playlist is
        ' emptied as well, so currentMedia may be Nothing afterwards.
        mediaPlayerObj.currentPlaylist.clear()

        ' Reset time progress 
        timerProgress.Stop()
        ' A peek as wide as the whole bar and at its left edge shows zero progress. The timer is
        ' stopped first so a later tick cannot redraw it over this reset.
        picProgressPeek.Width = picProgress.Width
        picProgressPeek.Left = picProgress.Left


        ' Reset current and next cover artwork - hide cover in this state!
        picCurrentCover.Visible = False
        picNextCover.Visible = False

        ' Also, hide prev and next button
        picNextDisabled.BringToFront()
        picPrevDisabled.BringToFront()
    End Sub

    Private Sub picRemoveSelectedUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRemoveSelectedUp.MouseEnter
        picRemoveSelectedDown.BringToFront()

    End Sub

    Private Sub picRemoveSelectedUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picRemoveSelectedDown.MouseLeave
        picRemoveSelectedUp.BringToFront()

    End Sub

    Private Sub picRemoveSelected_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRemoveSelectedDown.MouseDown
        picRemoveSelectedDown.BringToFront()

    End Sub

    Private Sub picRemoveSelected_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picRemoveSelectedDown.MouseUp
        ' As with the Delete key, the pass count is fixed at the start and each pass removes the
        ' current first selected row.
        Dim iCounter As Integer
        ' Check there are selected tracks
        If lvwPlaylist.SelectedItems.Count > 0 Then

            ' Go through each of the selected tracks and remove
            For iCounter = 0 To lvwPlaylist.SelectedItems.Count - 1

                ' Always remove item from index 0!!!
                ' As list updates with each item removed, the index number reduces.
                ' i.e. removing index 2 will automatically change index 3 to index 2.
                ' So, just remove list item of index 0!!!
                RemoveFromPlaylist(lvwPlaylist.SelectedItems(0).Index)

            Next

        End If

    End Sub

    Private Sub picLoadPlaylistUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLoadPlaylistUp.MouseEnter
        picLoadPlaylistDown.BringToFront()

    End Sub

    Private Sub picLoadPlaylistUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLoadPlaylistDown.MouseLeave
        picLoadPlaylistUp.BringToFront()

    End Sub

    Private Sub picLoadPlaylist_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picLoadPlaylistDown.MouseDown
        picLoadPlaylistDown.BringToFront()

    End Sub

    Private Sub picLoadPlaylist_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picLoadPlaylistDown.MouseUp
        Dim strTrack As String
        Dim strAlbum As String
        Dim objPlayListFile As StreamReader
        Dim oPlaylistData As String
        Dim strData() As String

        With ofdPlaylist
            .InitialDirectory = mMediaBox.gPlaylistPath
            .DefaultExt = "*.mpl"
            .Filter = "Mediabox playlist (*.mpl)|*.mpl"
        End With
        ' Display the open file dialog
        If ofdPlaylist.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Attempt file reading for a text file
            objPlayListFile = File.OpenText(ofdPlaylist.FileName)


            ' Add each line to the tracks listbox
            lvwPlaylist.Items.Clear()
            ' Peek returns -1 at the end of the file, which ends the loop after the last line.
            Do While objPlayListFile.Peek <> -1

                ' Go through each of the text entries
                oPlaylistData = objPlayListFile.ReadLine()
                ' Each line is "track|album". Every line, blank lines included, must contain a
                ' "|". Without one, strData(1) throws. Any text after a second "|" is ignored.
                strData = Split(oPlaylistData, "|")
                strTrack = strData(0)
                strAlbum = strData(1)

                AddToPlaylist(strTrack, strAlbum)

            Loop

            objPlayListFile.Close()


        End If

    End Sub

    Private Sub picSavePlaylistUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSavePlaylistUp.MouseEnter
        picSavePlaylistDown.BringToFront()

    End Sub

    Private Sub picSavePlaylistUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picSavePlaylistDown.MouseLeave
        picSavePlaylistUp.BringToFront()

    End Sub

    Private Sub picSavePlaylist_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSavePlaylistDown.MouseDown
        picSavePlaylistDown.BringToFront()

    End Sub

    Private Sub picSavePlaylist_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSavePlaylistDown.MouseUp
        Dim objPlayListFile As StreamWriter
        Dim lvwItem As ListViewItem

        With sfdPlaylist
            .InitialDirectory = mMediaBox.gPlaylistPath
            .DefaultExt = "*.mpl"
            .Filter = "Mediabox playlist (*.mpl)|*.mpl"
        End With
        ' Display the save file dialog
        If sfdPlaylist.ShowDialog() = Windows.Forms.DialogResult.OK Then

            objPlayListFile = File.CreateText(sfdPlaylist.FileName)

            ' One "track|cover" line for each row, as the loader reads them back.
            For Each lvwItem In lvwPlaylist.Items
                objPlayListFile.WriteLine(lvwItem.SubItems(3).Text & "|" & lvwItem.SubItems(4).Text)
            Next

            objPlayListFile.Close()

        End If

    End Sub

    Private Sub picVideoOffUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picVideoOffUp.MouseEnter
        picVideoOffDown.BringToFront()

    End Sub

    Private Sub picVideoOffUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picVideoOffDown.MouseLeave
        picVideoOffUp.BringToFront()

    End Sub


    Private Sub picVideoOffDown_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picVideoOffDown.MouseDown
        ' Maximise player
        MaximisePlayer()

    End Sub

    Private Sub picVideoOnUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picVideoOnUp.MouseDown

        ' Minimise player
        MinimisePlayer()

    End Sub

    Private Sub MinimisePlayer()

        ' A height of 45 leaves just the control bar showing. This location and height are the
        ' baseline that MaximisePlayer grows from.
        mediaPlayerObj.Height = 45
        mediaPlayerObj.Location = New System.Drawing.Point(658, 610)
        picVideoOffUp.Visible = True
        picVideoOffUp.BringToFront()

    End Sub

    Private Sub MaximisePlayer()

        With mediaPlayerObj
            .Visible = True
            .BringToFront()
            .Height = lvwPlaylist.Height + 45
            ' The player grows upwards. Its bottom edge stays at 610 + 45 = 655, the same as in
            ' MinimisePlayer. For example, a playlist height of 300 gives a height of 345 with the
            ' top at 310.
            .Location = New System.Drawing.Point(658, 610 - lvwPlaylist.Height)

        End With

        pnlPlayer.BringToFront()
        picVideoOnUp.BringToFront()
        picVideoOffUp.Visible = False

    End Sub


    Private Sub picQuickSearch_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picQuickSearch.MouseDown

        ' Display a folder selection dialog, and alter the track listbox contents
        picQuickSearchDown.BringToFront()

    End Sub

    Private Sub picQuickSearch_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picQuickSearch.MouseUp
        Dim strFolder As String

        picQuickSearch.BringToFront()


        strFolder = mMediaBox.BrowseForFolder(Me.Handle.ToInt32(), "Please select the MP3 path:")

        ' An empty result means no folder was chosen. A trailing backslash is added before the
        ' path is passed on.
        If strFolder <> "" Then
            LoadAlbumList(strFolder & "\")
            ' As with the letter buttons, the previous album's tracks are no longer listed.
            lvwTracks.Items.Clear()
        End If
    End Sub

    Private Sub picAbout_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picAbout.MouseDown
        ' About button
        picAboutDown.BringToFront()

    End Sub

    Private Sub picAbout_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picAbout.MouseUp
        Dim fAboutScreen As New fAbout

        ' Show the about window
        picAbout.BringToFront()
        fAboutScreen.ShowDialog()

    End Sub

#End Region


#Region "Main form form screen events"
    ' ========================================================================
    ' Move main form around
    ' ========================================================================

    Private Sub fMediaBox_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, pnlMiniMode.MouseDown
        ' Let go! Predict where the mouse is moving and where the window
        ' it moving with regards to the mouse.
        Me.Cursor = Cursors.Hand
        ' Only presses on the bare form surface start a drag, because child controls raise their
        ' own MouseDown and not the form's.
        m_bFormMouseDown = True
        m_iGrabX = e.X
        m_iGrabY = e.Y

    End Sub

    Private Sub fMediaBox_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, pnlMiniMode.MouseMove
        ' Let go! Predict where the mouse is moving and where the window
        ' it moving with regards to the mouse.
        If m_bFormMouseDown Then
            ' e.X and e.Y are relative to the form, and the form moves with the mouse, so the grab
            ' point stays at m_iGrabX, m_iGrabY. Pressed at (100, 40) and moved to (110, 45), the
            ' form shifts 10 right and 5 down, and the grab point is back at (100, 40).
            Me.Left = Me.Left + (e.X - m_iGrabX)
            Me.Top = Me.Top + (e.Y - m_iGrabY)
        End If
    End Sub

    ' Procedure  : fMediaBox_MouseUp
    ' Purpose    : Stops moving the main form
    '
    Private Sub fMediaBox_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, pnlMiniMode.MouseUp
        ' Clearing the flag stops MouseMove from shifting the form after the button is released.
        m_bFormMouseDown = False
        Me.Cursor = Cursors.Default
    End Sub

#End Region


    ' ========================================================================
    ' Time display
    ' ========================================================================

#Region "Time progress things"

    ' *****************************************************************
    ' Procedure   : timerTrackTime_Tick
    ' Purpose     : Tracks the remaining time and updates the GUI with the time
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub timerTrackTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerTrackTime.Tick

        Dim iMinutes As Integer
        Dim iSeconds As Integer
        Dim iElapsedTime As Integer
        Dim iTotalTime As Integer

        Dim sTempSeconds As String

        ' If no media is current then stop the time track
        ' If no media is loaded then we would get an exception
        If mediaPlayerObj.currentMedia Is Nothing Then
            ' Once stopped here, this handler does not start the timer again.
            timerTrackTime.Stop()
            Return
        End If

        ' Get elapsed time, returned in seconds
        ' This should divide by 60 to get minutes

        ' If the total time did include a decimal, then rather than calculate it into the 
        ' current position, make the seconds a seperate value 

        iElapsedTime = CInt(mediaPlayerObj.Ctlcontrols.currentPosition)

        ' Remaining time of the current track
        iTotalTime = CInt(Math.Floor(mediaPlayerObj.currentMedia.duration - iElapsedTime))
        ' Shows the time remaining, not the time elapsed. CInt rounds the position, and the
        ' remainder is floored. With a duration of 245.6 and a position of 100.4, the elapsed time
        ' is 100 and the remaining time is 145, shown as 2:25. Minutes are not padded.
        iMinutes = iTotalTime \ 60
        ' Get remainder (modulus)
        iSeconds = iTotalTime Mod 60
        sTempSeconds = iSeconds.ToString

        ' Add first initial zero to seconds between 0 (01 -09)
        If sTempSeconds.Length = 1 Then sTempSeconds = "0" + iSeconds.ToString


        lblNormalTrackTime.Text = iMinutes.ToString & ":" & sTempSeconds
        lblTrackTimeMini.Text = iMinutes.ToString & ":" & sTempSeconds

    End Sub

#End Region


#Region "Cover Routines"

    ' *****************************************************************
    ' Procedure   : DisplayCurrentCover
    ' Purpose     : Displays the current track cover, and if not available uses the deault
    ' Parameters  : Name of cover image
    ' Returns     :
    ' Notes       : Not very robust, as there is currently no check to see if tracks
    ' have different cover images!
    ' OK, for our domestic purposes it serves its purpose though
    ' *****************************************************************
    Private Sub DisplayCurrentCover(ByVal sCoverToAdd As String)

        picCurrentCover.Visible = True
        ' Check if cover image is available
        If GetCoverImage(sCoverToAdd) <> "" Then
            ' Image.FromFile keeps the file open for as long as the image is in use. An empty
            ' result from GetCoverImage means there is no cover.
            picCurrentCover.Image = Image.FromFile(GetCoverImage(sCoverToAdd).Replace("\", Path.DirectorySeparatorChar))
        Else
            ' Image 0 in the image list is the default cover.
            picCurrentCover.Image = imgListAlbumCover.Images(0)
        End If

    End Sub


    ' *****************************************************************
    ' Procedure   : DisplayNextCover
    ' Purpose     : Displays the next track cover, and if not available uses the default
    ' Parameters  : Name of cover image
    ' Returns     :
    ' Notes       : Not very robust, as there is currently no check to see if tracks
    ' have different cover images!
    ' OK, for our domestic purposes it serves its purpose though
    ' *****************************************************************
    Private Sub DisplayNextCover(ByVal sCoverToAdd As String)

        ' This makes the next cover visible again after CurrentItemChange hid it at the end of the
        ' list.
        picNextCover.Visible = True
        ' Check if cover image is available
        If GetCoverImage(sCoverToAdd) <> "" Then
            picNextCover.Image = Image.FromFile(GetCoverImage(sCoverToAdd).Replace("\", Path.DirectorySeparatorChar))
        Else
            picNextCover.Image = imgListAlbumCover.Images(0)
        End If

    End Sub

#End Region


#Region "Volume setting handling"
    ' *****************************************************************
    ' Procedure   : picMinimodeUp_MouseDown
    ' Purpose     : Draws the mini mode button down
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub picMinimodeUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMinimodeUp.MouseDown

        picMinimodeDown.BringToFront()

    End Sub


    ' Note - this should all have been done differently so that when you click
    ' on one of the bah then it displays the images correctly!!!
    Private Sub picNormalVol20Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol20Off.Click

        ' Set current volume to 20
        mediaPlayerObj.settings.volume = 20
        m_iVolumeLevel = 20

        ' Then bring the 20% on button to the front
        picNormalVol20On.BringToFront()
    End Sub

    ''' <summary>
    ''' The five levels are stacked On and Off images. Clicking an Off level turns it and all the
    ''' levels below it on. Clicking an On level keeps it on and turns the levels above it off.
    ''' </summary>
    Private Sub picNormalVol20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol20On.Click

        ' Set volume to 20
        mediaPlayerObj.settings.volume = 20
        m_iVolumeLevel = 20

        ' Bring in the off buttons
        picNormalVol40Off.BringToFront()
        picNormalVol60Off.BringToFront()
        picNormalVol80Off.BringToFront()
        picNormalVol100Off.BringToFront()

    End Sub

    Private Sub picNormalVol40Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol40Off.Click
        ' Set volume for the 40% button

        mediaPlayerObj.settings.volume = 40
        m_iVolumeLevel = 40
        ' Bring into the front the 40% button
        picNormalVol20On.BringToFront()
        picNormalVol40On.BringToFront()

    End Sub

    Private Sub picNormalVol40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol40On.Click

        mediaPlayerObj.settings.volume = 40
        m_iVolumeLevel = 40

        ' Bring in the off buttons
        picNormalVol60Off.BringToFront()
        picNormalVol80Off.BringToFront()
        picNormalVol100Off.BringToFront()

    End Sub

    Private Sub picNormalVol60Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol60Off.Click

        'Set volume level to 60
        mediaPlayerObj.settings.volume = 60
        m_iVolumeLevel = 60
        ' Set previous buttons and 60 to on
        picNormalVol20On.BringToFront()
        picNormalVol40On.BringToFront()
        picNormalVol60On.BringToFront()

    End Sub

    Private Sub picNormalVol60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol60On.Click

        ' Set volume level to 60
        mediaPlayerObj.settings.volume = 60
        m_iVolumeLevel = 60

        ' Bring in the off buttons
        picNormalVol80Off.BringToFront()
        picNormalVol100Off.BringToFront()

    End Sub

    Private Sub picNormalVol80Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol80Off.Click
        ' Set volume to 80
        mediaPlayerObj.settings.volume = 80
        m_iVolumeLevel = 80

        ' Bring into the front the 80% button
        picNormalVol20On.BringToFront()
        picNormalVol40On.BringToFront()
        picNormalVol60On.BringToFront()
        picNormalVol80On.BringToFront()
    End Sub

    Private Sub picNormalVol80_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol80On.Click
        ' Set volume to 80
        mediaPlayerObj.settings.volume = 80
        m_iVolumeLevel = 80

        ' Bring in the off buttons        
        picNormalVol100Off.BringToFront()
    End Sub

    Private Sub picNormalVol100Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picNormalVol100Off.Click

        ' Set volume to max
        mediaPlayerObj.settings.volume = 100
        m_iVolumeLevel = 100

        ' Bring into the front all of the volume buttons
        picNormalVol20On.BringToFront()
        picNormalVol40On.BringToFront()
        picNormalVol60On.BringToFront()
        picNormalVol80On.BringToFront()
        picNormalVol100On.BringToFront()
    End Sub

    ' *****************************************************************
    ' Procedure   : SetNormalVolumeImages
    ' Purpose     : Sets the current volume images for the normal screen volume
    ' Parameters  :
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub SetNormalVolumeImages()

        Dim iVolumeValue As Long

        iVolumeValue = mediaPlayerObj.settings.volume
        ' Volume is shown in bands: 1 to 20 shows one level, 21 to 40 shows two, and so on, and
        ' above 80 shows all five. A volume of 55 lights three levels. A volume of 0 matches no
        ' band and leaves the images as they were.
        If iVolumeValue > 0 And iVolumeValue <= 20 Then

            picNormalVol20On.BringToFront()
            picNormalVol40Off.BringToFront()
            picNormalVol60Off.BringToFront()
            picNormalVol80Off.BringToFront()
            picNormalVol100Off.BringToFront()

        ElseIf iVolumeValue > 20 And iVolumeValue <= 40 Then

            picNormalVol20On.BringToFront()
            picNormalVol40On.BringToFront()
            picNormalVol60Off.BringToFront()
            picNormalVol80Off.BringToFront()
            picNormalVol100Off.BringToFront()

        ElseIf iVolumeValue > 40 And iVolumeValue <= 60 Then

            picNormalVol20On.BringToFront()
            picNormalVol40On.BringToFront()
            picNormalVol60On.BringToFront()
            picNormalVol80Off.BringToFront()
            picNormalVol100Off.BringToFront()

        ElseIf iVolumeValue > 60 And iVolumeValue <= 80 Then

            picNormalVol20On.BringToFront()
            picNormalVol40On.BringToFront()
            picNormalVol60On.BringToFront()
            picNormalVol80On.BringToFront()
            picNormalVol100Off.BringToFront()

        ElseIf iVolumeValue > 80 Then

            picNormalVol20On.BringToFront()
            picNormalVol40On.BringToFront()
            picNormalVol60On.BringToFront()
            picNormalVol80On.BringToFront()
            picNormalVol100On.BringToFront()
        End If
    End Sub

#End Region

#Region "Progress bar management"

    ' *****************************************************************
    ' Procedure   : timerProgress_Tick
    ' Purpose     : Updates progress bar according to position in track
    ' Parameters  : Progress timer
    ' Returns     :
    ' Notes       :
    ' *****************************************************************
    Private Sub timerProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerProgress.Tick

        Dim dTrackProgress As Double
        Dim dPos As Double
        Dim iWidth As Integer

        dPos = mediaPlayerObj.currentMedia.duration
        iWidth = picProgress.Width
        ' duration can be 0 when the length is not yet known. Dividing by it would give an
        ' infinite or NaN width, so the bar is left as it is until a length is reported.
        If dPos <> 0 Then
            ' Width of progress bar - width of original bar / original bar x track progress
            dTrackProgress = mediaPlayerObj.Ctlcontrols.currentPosition / dPos
            ' picProgressPeek hides the unplayed part of the bar. At 60 seconds into a 240 second
            ' track on a 400 pixel bar, progress is 0.25, so the peek is 300 wide and starts 100
            ' pixels in.
            picProgressPeek.Width = iWidth - (iWidth * dTrackProgress)
            picProgressPeek.Left = picProgress.Left + (iWidth * dTrackProgress)
        End If

    End Sub


    Private Sub picProgressPeek_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picProgressPeek.MouseDown
        Dim iCurPos As Integer
        Dim dPosPct As Double
        Dim dPos As Double
        Dim iWidth As Integer

        ' picProgressPeek covers the unplayed part of the bar, so e.X is measured from its own
        ' left edge. The peek's offset is added to turn it into a position along picProgress. With
        ' the peek starting 100 pixels in, a click at e.X 50 on a 400 pixel bar seeks to 150 /
        ' 400, which is 37.5% of the duration.
        iCurPos = picProgressPeek.Left - picProgress.Left + e.X
        ' With no track loaded, as after Remove all, a click does nothing.
        If mediaPlayerObj.currentMedia Is Nothing Then Exit Sub
        dPos = mediaPlayerObj.currentMedia.duration
        iWidth = picProgress.Width
        dPosPct = iCurPos / iWidth
        If dPos <> 0 Then mediaPlayerObj.Ctlcontrols.currentPosition = dPosPct * dPos

    End Sub

    Private Sub picProgress_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picProgress.MouseDown
        Dim iCurPos As Integer
        Dim dPosPct As Double
        Dim dPos As Double
        Dim iWidth As Integer

        ' Clicks here land on the played part, which starts at picProgress.Left, so e.X is already
        ' the bar position.
        iCurPos = e.X
        ' With no track loaded, as after Remove all, a click does nothing.
        If mediaPlayerObj.currentMedia Is Nothing Then Exit Sub
        dPos = mediaPlayerObj.currentMedia.duration
        iWidth = picProgress.Width
        dPosPct = iCurPos / iWidth
        If dPos <> 0 Then mediaPlayerObj.Ctlcontrols.currentPosition = dPosPct * dPos

    End Sub


    Private Sub picMinimodeUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picMinimodeUp.MouseUp

        ' Play in mini form
        DoMiniMode()

    End Sub

    Private Sub picSwitchBack_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSwitchBack.MouseDown
        picSwitchBackDown.Visible = True
        picSwitchBackDown.BringToFront()
        picSwitchBack.Visible = False
    End Sub

    Private Sub picSwitchBack_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSwitchBack.MouseUp
        ' Return to full mode
        RestoreFullMode(sender, e)
    End Sub


#End Region


#Region "Mini mode"

    ' *****************************************************************
    ' Procedure   : DoMiniMode
    ' Purpose     : Turns the window into the mini bar at its saved place
    ' Parameters  :
    ' Returns     :
    ' Notes       : The current track, album and remaining time labels are kept up to date by
    ' the media player and timer handlers in both modes
    ' *****************************************************************
    Private Sub DoMiniMode()

        picMinimodeUp.BringToFront()
        m_rFullModeBounds = Me.Bounds
        m_bInMiniMode = True

        pnlMiniMode.Location = New System.Drawing.Point(0, 0)
        pnlMiniMode.Visible = True
        pnlMiniMode.BringToFront()
        If mediaPlayerObj.settings.mute Then picVolOff.BringToFront() Else picVolOn.BringToFront()

        ' The playlist opens below the mini header, in the 7-point font BoldCurrentTrack uses here.
        ' The panel's width is MINI_MODE_WIDTH as the designer sets it (Mono scales it with the font).
        lvwPlaylist.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Regular)
        lvwPlaylist.Location = New System.Drawing.Point(0, MINI_MODE_HEIGHT + picMiniHeader.Height)
        lvwPlaylist.Width = pnlMiniMode.Width
        BoldCurrentTrack()
        SetMiniModeHeader()

        Me.Location = New System.Drawing.Point(m_iMiniX, m_iMiniY)

    End Sub

    ' *****************************************************************
    ' Procedure   : RestoreFullMode
    ' Purpose     : Returns from the mini bar to the full window and layout
    ' Parameters  : Those of an event handler, as the mini panel's double click calls it too
    ' Returns     :
    ' Notes       : picDummyPlaylist marks where the playlist stands in full mode
    ' *****************************************************************
    Private Sub RestoreFullMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlMiniMode.DoubleClick

        m_bInMiniMode = False
        ' The mini bar comes back where it was dragged to.
        m_iMiniX = Me.Left
        m_iMiniY = Me.Top

        pnlMiniMode.Visible = False
        picSwitchBack.Visible = True
        picSwitchBack.BringToFront()

        lvwPlaylist.Bounds = picDummyPlaylist.Bounds
        lvwPlaylist.Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Regular)
        BoldCurrentTrack()

        Me.Bounds = m_rFullModeBounds

    End Sub

    ' *****************************************************************
    ' Procedure   : SetNumberOfTracksBeforeScrollMiniMode
    ' Purpose     : How many rows the open mini playlist shows before it scrolls
    ' *****************************************************************
    Private Sub SetNumberOfTracksBeforeScrollMiniMode()

        m_iMiniModeTracksBeforeScroll = m_iMiniModePlaylistHeight \ MINI_MODE_TRACK_HEIGHT

    End Sub

    ' *****************************************************************
    ' Procedure   : SetMiniModeHeader
    ' Purpose     : Shows in the mini header how many tracks the playlist holds, and sizes the
    ' open mini playlist to them, up to the rows it shows before it scrolls
    ' *****************************************************************
    Private Sub SetMiniModeHeader()

        picMiniHeader.Text = lvwPlaylist.Items.Count.ToString & " tracks"
        picMiniHeader.Invalidate()

        lvwPlaylist.Height = Math.Min(lvwPlaylist.Items.Count, m_iMiniModeTracksBeforeScroll) * MINI_MODE_TRACK_HEIGHT
        picFooter.Top = lvwPlaylist.Bottom
        pnlMiniMode.Height = picFooter.Bottom

        Me.Size = New System.Drawing.Size(pnlMiniMode.Width, If(m_bMiniPlaylistOpen, pnlMiniMode.Height, MINI_MODE_HEIGHT))

    End Sub

    Private Sub picMiniHeader_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picMiniHeader.Paint

        e.Graphics.DrawString(picMiniHeader.Text, lblAlbumName.Font, Brushes.White, 4, 2)

    End Sub

    ' *****************************************************************
    ' Procedure   : CloseMediaBox
    ' Purpose     : Stops the player and ends the program
    ' *****************************************************************
    Private Sub CloseMediaBox()

        mediaPlayerObj.Ctlcontrols.stop()
        Me.Close()

    End Sub

    ' The mini transport buttons act through the MouseUp handlers of their normal-screen twins.
    Private Sub picPlayUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPlayUp.MouseDown
        picPlayDown.BringToFront()
    End Sub

    Private Sub picPauseUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPauseUp.MouseDown
        picPauseDown.BringToFront()
    End Sub

    Private Sub picStopUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStopUp.MouseDown
        picStopDown.BringToFront()
    End Sub

    Private Sub picNextUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picNextUp.MouseDown
        picNextDown.BringToFront()
    End Sub

    Private Sub picPrevUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPrevUp.MouseDown
        picPrevDown.BringToFront()
    End Sub

    Private Sub picPlaylistUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPlaylistUp.MouseDown
        picPlaylistDown.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens the mini playlist below the bar, between its header and footer, or closes it.
    ''' </summary>
    Private Sub picPlaylistUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPlaylistUp.MouseUp

        picPlaylistUp.BringToFront()

        m_bMiniPlaylistOpen = Not m_bMiniPlaylistOpen
        picMiniHeader.Visible = m_bMiniPlaylistOpen
        picFooter.Visible = m_bMiniPlaylistOpen
        lvwPlaylist.BringToFront()

        SetMiniModeHeader()

    End Sub

    ' The Close button of mini mode acts through picClose_MouseUp.
    Private Sub picCloseMini_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picCloseMini.MouseDown
        picCloseMiniDown.Visible = True
        picCloseMiniDown.BringToFront()
    End Sub

    Private Sub picVolOn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picVolOn.MouseDown
        ' Sound off
        mediaPlayerObj.settings.mute = True
        picVolOff.BringToFront()
    End Sub

    Private Sub picVolOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picVolOff.MouseDown
        ' Sound on again
        mediaPlayerObj.settings.mute = False
        picVolOn.BringToFront()
    End Sub

#End Region

End Class

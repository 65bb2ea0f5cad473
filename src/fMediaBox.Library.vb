Option Strict Off
Option Explicit On

Imports System.Configuration.ConfigurationSettings
Imports System.Text
Imports System.IO


Partial Public Class fMediaBox
    Inherits System.Windows.Forms.Form

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-a-hash button
    ''*********************
    Private Sub picHash_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picHash.MouseDown

        ' The pressed image is raised on mouse down, and the normal one is raised again on mouse
        ' up. All the letter buttons follow this pattern.
        picHashDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-a-hash button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picHash_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picHash.MouseUp

        picHash.BringToFront()

        ' gMP3Path must end with "\" because the letter folder is appended directly, e.g.
        ' "D:\Music\" + "#\" gives "D:\Music\#\". LoadAlbumList relies on that trailing "\" as
        ' well.
        LoadAlbumList(gMP3Path + "#\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-A button
    ''*********************
    Private Sub picA_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picA.MouseDown

        picADown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-A button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picA_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picA.MouseUp

        picA.BringToFront()

        LoadAlbumList(gMP3Path + "A\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-B button
    ''*********************
    Private Sub picB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picB.MouseDown

        picBDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-B button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picB_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picB.MouseUp

        picB.BringToFront()

        LoadAlbumList(gMP3Path + "B\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-C button
    ''*********************
    Private Sub picC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picC.MouseDown

        picCDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-C button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picC_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picC.MouseUp

        picC.BringToFront()

        LoadAlbumList(gMP3Path + "C\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-D button
    ''*********************
    Private Sub picD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picD.MouseDown

        picDDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-D button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picD_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picD.MouseUp

        picD.BringToFront()

        LoadAlbumList(gMP3Path + "D\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-E button
    ''*********************
    Private Sub picE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picE.MouseDown

        picEDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-E button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picE_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picE.MouseUp

        picE.BringToFront()

        LoadAlbumList(gMP3Path + "E\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-F button
    ''*********************
    Private Sub picF_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picF.MouseDown

        picFDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-F button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picF_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picF.MouseUp

        picF.BringToFront()

        ' Windows paths are not case-sensitive, so "f\" opens the same folder as "F\".
        LoadAlbumList(gMP3Path + "f\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-G button
    ''*********************
    Private Sub picG_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picG.MouseDown

        picGDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-G button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picG_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picG.MouseUp

        picG.BringToFront()

        LoadAlbumList(gMP3Path + "G\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-H button
    ''*********************
    Private Sub picH_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picH.MouseDown

        picHDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-H button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picH_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picH.MouseUp

        picH.BringToFront()

        LoadAlbumList(gMP3Path + "H\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-I button
    ''*********************
    Private Sub picI_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picI.MouseDown

        picIDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-I button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picI_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picI.MouseUp

        picI.BringToFront()

        LoadAlbumList(gMP3Path + "I\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-J button
    ''*********************
    Private Sub picJ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picJ.MouseDown

        picJDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-J button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picJ_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picJ.MouseUp

        picJ.BringToFront()

        LoadAlbumList(gMP3Path + "J\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-K button
    ''*********************
    Private Sub picK_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picK.MouseDown

        picKDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-K button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picK_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picK.MouseUp

        picK.BringToFront()

        LoadAlbumList(gMP3Path + "K\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-L button
    ''*********************
    Private Sub picL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picL.MouseDown

        picLDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-L button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picL_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picL.MouseUp

        picL.BringToFront()

        LoadAlbumList(gMP3Path + "L\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-M button
    ''*********************
    Private Sub picM_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picM.MouseDown

        picMDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-M button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picM_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picM.MouseUp

        picM.BringToFront()

        LoadAlbumList(gMP3Path + "M\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-N button
    ''*********************
    Private Sub picN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picN.MouseDown

        picNDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-N button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picN_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picN.MouseUp

        picN.BringToFront()

        LoadAlbumList(gMP3Path + "N\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-O button
    ''*********************
    Private Sub picO_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picO.MouseDown

        picODown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-O button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picO_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picO.MouseUp

        picO.BringToFront()

        LoadAlbumList(gMP3Path + "O\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-P button
    ''*********************
    Private Sub picP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picP.MouseDown

        picPDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-P button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picP_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picP.MouseUp

        picP.BringToFront()

        LoadAlbumList(gMP3Path + "P\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-Q button
    ''*********************
    Private Sub picQ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picQ.MouseDown

        picQDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-Q button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picQ_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picQ.MouseUp

        picQ.BringToFront()

        LoadAlbumList(gMP3Path + "Q\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-R button
    ''*********************
    Private Sub picR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picR.MouseDown

        picRDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-R button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picR_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picR.MouseUp

        picR.BringToFront()

        LoadAlbumList(gMP3Path + "R\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-S button
    ''*********************
    Private Sub picS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picS.MouseDown

        picSDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-S button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picS_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picS.MouseUp

        picS.BringToFront()

        LoadAlbumList(gMP3Path + "S\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-T button
    ''*********************
    Private Sub picT_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picT.MouseDown

        picTDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-T button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picT_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picT.MouseUp

        picT.BringToFront()

        LoadAlbumList(gMP3Path + "T\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-U button
    ''*********************
    Private Sub picU_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picU.MouseDown

        picUDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-U button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picU_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picU.MouseUp

        picU.BringToFront()

        LoadAlbumList(gMP3Path + "U\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub


    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-V button
    ''*********************
    Private Sub picV_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picV.MouseDown

        picVDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-V button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picV_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picV.MouseUp

        picV.BringToFront()

        LoadAlbumList(gMP3Path + "V\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-W button
    ''*********************
    Private Sub picW_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picW.MouseDown

        picWDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-W button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picW_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picW.MouseUp

        picW.BringToFront()

        LoadAlbumList(gMP3Path + "W\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-X button
    ''*********************
    Private Sub picX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picX.MouseDown

        picXDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-X button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picX_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picX.MouseUp

        picX.BringToFront()

        LoadAlbumList(gMP3Path + "X\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-Y button
    ''*********************
    Private Sub picY_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picY.MouseDown

        picYDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-Y button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picY_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picY.MouseUp

        picY.BringToFront()

        LoadAlbumList(gMP3Path + "Y\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle a mouse click on the songs-beginning-with-Z button
    ''*********************
    Private Sub picZ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picZ.MouseDown

        picZDown.BringToFront()

    End Sub

    ''*********************
    ''* Handle a mouse release event on the songs-beginning-with-Z button.
    ''* Get a list of albums which start with that letter.
    ''*********************
    Private Sub picZ_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picZ.MouseUp

        picZ.BringToFront()

        LoadAlbumList(gMP3Path + "Z\")

        ' We must also remove the list of tracks so that we don't display a previous list.
        ' (We are not allowed to have an empty control, so we set this circumstance to be
        ' the one in which the control is set to nothing.)
        lvwTracks.Items.Clear()

    End Sub

    ''*********************
    ''* Handle the form load event
    ''*********************
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim fGetSettings As New fSettings
        Dim fNoSettingsForm As fNoSettings
        Dim sNoSettingsResult As String = ""
        Dim sSettingsResult As String = ""

        ' Get the settings from the app config file.
        gMP3Path = AppSettings("MP3Path")
        gPlaylistPath = AppSettings("PlaylistPath")
        gAudioFileTypes = AppSettings("AudioFileTypes")
        gVideoFileTypes = AppSettings("VideoFileTypes")

        ' And split the strings into arrays.
        saAudioFileTypes = Split(gAudioFileTypes, "|")
        saVideoFileTypes = Split(gVideoFileTypes, "|")
        ' Both settings are joined into one list for IsFileExtensionOK. If either setting is
        ' empty, the array gains an empty entry.
        saAllFileTypes = Split(gAudioFileTypes & "|" & gVideoFileTypes, "|")

        'Check if there are settings at all. If not
        '    then show a form asking them to set up the Mediabox dir.
        If gMP3Path = "" Then
            fNoSettingsForm = New fNoSettings
            fNoSettingsForm.ShowDialog()

            'Get the results of the user's choice.
            sNoSettingsResult = fNoSettingsForm.Results

            'If the user didn't choose to exit.
            If sNoSettingsResult <> "" Then
                'If the user wanted to exit we don't need to do anything, but
                '    if they want to set it up, show the settings form.
                If sNoSettingsResult = "OK" Then fGetSettings.ShowDialog()
            End If
        End If

        ' Results is read even when the settings form was never shown, so its initial value then
        ' decides whether the app starts.
        sSettingsResult = fGetSettings.Results

        If Not sSettingsResult = "Exit" Then

            ' The playlist uses 8-point Tahoma here, the same size BoldCurrentTrack uses outside
            ' mini mode.
            lvwPlaylist.Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Regular)

            InitialiseMiniMode()

            SetNumberOfTracksBeforeScrollMiniMode()

            With mediaPlayerObj
                .Location = New System.Drawing.Point(658, 610)
                .newPlaylist("Playlist", "")

                ' Shuffle and loop start off, matching the off images raised below and
                ' m_bRandomMode.
                .settings.setMode("shuffle", False)
                .settings.setMode("loop", False)
            End With

            picRandomOffUp.BringToFront()
            m_bRandomMode = False

            picRepeatOffUp.BringToFront()

            treeAlbums.ImageList = imglstIcons

            SetNormalVolumeImages()

            ' Fonts for the normal-mode track name and time.
            lblNormalTrackName.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Regular)
            lblNormalTrackTime.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Bold)

        Else
            'If the user chose to exit, then exit.
            Application.Exit()
        End If

    End Sub

    ''' <summary>
    ''' Reads the mini-mode position and playlist height from the app config, and starts in normal
    ''' mode with the mini panel hidden.
    ''' </summary>
    Private Sub InitialiseMiniMode()

        Dim sMiniPlaylistHeight As String
        Dim sMiniX As String, sMiniY As String

        pnlMiniMode.Visible = False

        m_bMiniPlaylistOpen = False
        m_bInMiniMode = False

        ' Get the height of the MiniMode playlist.
        sMiniX = AppSettings("MiniX")
        sMiniY = AppSettings("MiniY")
        sMiniPlaylistHeight = AppSettings("MiniPlaylistHeight")

        ' An empty setting falls back to 0. CInt rounds, so "12.5" becomes 12. A value that is not
        ' a number makes CInt throw, and Form_Load does not catch it.
        If sMiniX <> "" Then
            m_iMiniX = CInt(sMiniX)
        Else
            m_iMiniX = 0
        End If

        If sMiniY <> "" Then
            m_iMiniY = CInt(sMiniY)
        Else
            m_iMiniY = 0
        End If

        If sMiniPlaylistHeight <> "" Then
            m_iMiniModePlaylistHeight = CInt(sMiniPlaylistHeight)
        Else
            m_iMiniModePlaylistHeight = 0
        End If

        picCloseMiniDown.Visible = False

    End Sub

    ''*********************
    ''* Handle a click on a node in the treeview
    ''*********************
    Private Sub treeAlbums_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeAlbums.AfterSelect

        ' The Tag is a full folder path without a trailing "\"; PopulateTracks adds the separator
        ' itself.
        PopulateTracks(e.Node.Tag)

    End Sub

    ''*********************
    ''* Load all the sub-dirs which are below the passed root
    ''*********************
    Private Sub LoadAlbumList(ByVal sAlbumPath As String)

        ' sAlbumPath must end with "\". Only two levels are read: artist folders and the album
        ' folders directly inside them. Each node's Tag holds its full folder path without a
        ' trailing "\".
        Dim sTempAlbumArr() As String
        Dim sTempDirList As String
        Dim sTempSubDirList As String

        Dim lCount As Integer

        Dim rootNode As TreeNode
        Dim subDirNode As TreeNode

        Dim sbAlbumList As New StringBuilder

        ' The three controls stay hidden while the tree is rebuilt and are shown again at the end,
        ' so a partly built tree is not drawn.
        treeAlbums.Visible = False
        picAlbumCover.Visible = False
        lvwTracks.Visible = False

        ' Change the cursor, and give loading time for the app so that the cursor
        ' change registers before we start the processing.
        Cursor = Cursors.WaitCursor
        ' DoEvents also runs any other queued events, such as further button clicks, before the
        ' rebuild continues.
        Application.DoEvents()

        ' Clear the treeAlbums object of its previous contents so that we
        ' can count how many albums are in the list after we have loaded the list of albums.
        treeAlbums.Nodes.Clear()

        ' Clear the album cover no matter what! Then we don't have to worry about setting it if
        ' no cover is found.
        picAlbumCover.Image = Nothing

        'Get the dirs in the root dir.
        sTempDirList = Dir(sAlbumPath, FileAttribute.Directory)
        If sTempDirList <> "" Then
            Do While sTempDirList <> ""
                If sTempDirList <> "." And sTempDirList <> ".." Then
                    ' With FileAttribute.Directory, Dir returns plain files as well as folders, so
                    ' GetAttr keeps only the real folders.
                    If (GetAttr(sAlbumPath & sTempDirList) And FileAttribute.Directory) = FileAttribute.Directory Then
                        sbAlbumList.Append(sTempDirList)
                        sbAlbumList.Append("|")
                    End If
                End If

                sTempDirList = Dir()
            Loop

            ' Folder names are gathered first and only walked afterwards, because Dir keeps a
            ' single enumeration and the nested Dir calls below would restart it. Windows folder
            ' names cannot contain "|", so it works as a separator. The trailing "|" leaves one
            ' empty element, e.g. "Abba|Aha|" splits to {"Abba","Aha",""}.
            sTempAlbumArr = Split(sbAlbumList.ToString, "|")

            'Sort the resulting list of bands.
            System.Array.Sort(sTempAlbumArr)

            'Create the folder structure in the album window.
            For lCount = 0 To UBound(sTempAlbumArr)

                ' After sorting, the empty element from the trailing separator sits first, as in
                ' {"","Abba","Aha"}, and is skipped here. An empty letter folder gives only that
                ' element and so an empty tree.
                If sTempAlbumArr(lCount) <> "" Then

                    ' Create the root node for the album
                    rootNode = treeAlbums.Nodes.Add(sTempAlbumArr(lCount))
                    'Add the index of Artist icons.
                    rootNode.ImageIndex = 0
                    rootNode.SelectedImageIndex = 0

                    ' Stick the dir path in the tag of the root node so that we can do stuff with it later.
                    rootNode.Tag = sAlbumPath & sTempAlbumArr(lCount)

                    ' Get the list of subdirs.
                    sTempSubDirList = Dir(sAlbumPath & sTempAlbumArr(lCount) & "\", FileAttribute.Directory)

                    Do While sTempSubDirList <> ""
                        If sTempSubDirList <> "." And sTempSubDirList <> ".." And (GetAttr(sAlbumPath & sTempAlbumArr(lCount) & "\" & sTempSubDirList) And FileAttribute.Directory) = FileAttribute.Directory Then
                            subDirNode = rootNode.Nodes.Add(sTempSubDirList)
                            ' Stick the dir path in the tag of the root node so that we can do stuff with it later.
                            subDirNode.Tag = sAlbumPath & sTempAlbumArr(lCount) & "\" & sTempSubDirList

                        End If

                        sTempSubDirList = Dir()
                    Loop
                End If
            Next

        End If

        treeAlbums.Visible = True
        picAlbumCover.Visible = True
        lvwTracks.Visible = True

        ' Change the cursor back to a standard pointer.
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Appends one file to both the player's playlist and lvwPlaylist, in the same position, and
    ''' fills the display columns. A path that does not exist adds nothing. The first item added to
    ''' an empty list starts playing at once. Later items may update the next cover or resume a
    ''' stopped player.
    ''' </summary>
    Private Sub AddToPlaylist(ByVal sTrackToAdd As String, ByVal sCoverToAdd As String)

        Dim mPlayerTrack As Microsoft.MediaPlayer.Interop.IWMPMedia
        Dim oID3Tags As MP3ID3v1

        ' Only add the track to the playlist if it actually exists!
        If Dir(sTrackToAdd) <> "" Then

            oID3Tags = New MP3ID3v1(sTrackToAdd)

            ' Add the track to the mediaplayer itself.
            mPlayerTrack = mediaPlayerObj.newMedia(sTrackToAdd)
            mediaPlayerObj.currentPlaylist.appendItem(mPlayerTrack)

            ' First column for artist.
            lvwPlaylist.Items.Add(oID3Tags.Artist)

            ' Track name.
            lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add(oID3Tags.Title)

            ' Track time.
            lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add(mPlayerTrack.durationString)

            ' Store the path in case it has to be translated into a cover at another point.
            lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add(sTrackToAdd)

            ' If the cover is in the root dir then fine, otherwise get the jpg from the
            ' root dir and add it to the playlist.
            If GetCoverImage(sCoverToAdd) <> "" Then
                'Add the fully qualified path to the cover image to the playlist so that it can be displayed.
                lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add(GetCoverImage(sCoverToAdd))
            Else
                ' Add the fully qualified path to the cover image to the playlist so that it can be displayed.
                lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add("")
            End If

            ' Display the album name in the playlist as well.
            If oID3Tags.Album <> "" Then
                ' Windows Forms labels read a single "&" as an access-key marker, so it is doubled
                ' here to show literally. The artist column keeps the raw text.
                lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add(oID3Tags.Artist.Replace("&", "&&") & " - " & oID3Tags.Album.Replace("&", "&&"))
            Else
                lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems.Add(oID3Tags.Artist.Replace("&", "&&"))
            End If

            ' Count is 1 only when this call added to an empty list. Playback is then started by
            ' URL, and the current cover comes from the folder passed in.
            If lvwPlaylist.Items.Count = 1 Then
                'Play the first track.
                PlayTrack(sTrackToAdd)
                DisplayCurrentCover(sCoverToAdd)
            End If

            If lvwPlaylist.Items.Count > 1 Then
                ' Display the NEXT cover.
                If (m_iCurrentTrackIndex = lvwPlaylist.Items.Count - 2) Then

                    ' Only change the next cover if not in shuffle mode!
                    If Not m_bRandomMode Then
                        ' SubItems(4) is the cover path. The columns are, in order: artist, title,
                        ' duration, track path, cover path and display name, so the order of the
                        ' Add calls above must not change.
                        DisplayNextCover(lvwPlaylist.Items(lvwPlaylist.Items.Count - 1).SubItems(4).Text)
                    End If
                End If

                ' Make sure that the 'next' button is shown properly.
                picNextUp.BringToFront()
                picNormalNextUp.BringToFront()

                ' If the last state change was to 1, then a track finished but the new track
                ' had not yet been added to the playlist so the player paused. Now we press
                ' next and play to play the next track.
                If mediaPlayerObj.playState = Microsoft.MediaPlayer.Interop.WMPPlayState.wmppsStopped Then
                    mediaPlayerObj.Ctlcontrols.next()
                    mediaPlayerObj.Ctlcontrols.play()
                End If

            End If

        End If

    End Sub

    ''*********************
    ''* Remove a track from the playlist.
    ''*********************
    Private Sub RemoveFromPlaylist(ByVal iTrackToRemoveIndex As Integer)

        'Remove track from the playlist.
        lvwPlaylist.Items.RemoveAt(iTrackToRemoveIndex)

        ' Count is checked after the listview removal above. A count of 1 means one track is left,
        ' so there is no next or previous track to move to.
        If lvwPlaylist.Items.Count = 1 Then
            'Remove the next cover from display if that was the last item in the playlist.
            picNextCover.Visible = False

            'Disable the next button if the last track was removed at that point.
            picNextDisabled.BringToFront()

            'Disable the previous button if the last track was removed at that point.
            picPrevDisabled.BringToFront()
        End If

        'Remove track from the player's playlist.
        mediaPlayerObj.currentPlaylist.removeItem(mediaPlayerObj.currentPlaylist(iTrackToRemoveIndex))
        ' The rows below the removed one move up, so the current track's index is found again.
        If mediaPlayerObj.currentMedia IsNot Nothing Then GetCurrentPlayingTrackIndex(mediaPlayerObj.currentMedia.sourceURL)

        'If the current track isn't currently playing (e.g. if the playlist is empty or has just paused/stop)
        '    then make sure to start the next track.
        If mediaPlayerObj.playState <> Microsoft.MediaPlayer.Interop.WMPPlayState.wmppsPlaying Then
            ' A count of zero means the last track was removed, so the display is reset below
            ' instead of playing.
            If lvwPlaylist.Items.Count <> 0 Then
                'Continue with next track.
                mediaPlayerObj.Ctlcontrols.playItem(mediaPlayerObj.currentMedia)
            Else
                'Since the user has removed anything that was playing, get us back to an empty state as if jst loaded.
                timerProgress.Stop()

                lblNormalAlbumName.Text = ""
                lblNormalTrackName.Text = ""
                lblNormalTrackTime.Text = ""

                'Set the progress bar peek back so that it looks like it did when first loaded.
                picProgressPeek.Width = picProgress.Width
                picProgressPeek.Left = picProgress.Left

                picCurrentCover.Visible = False

                picNextCover.Visible = False

                'Disable the next button if the last track was removed at that point.
                picNextDisabled.BringToFront()

                'Disable the previous button if the last track was removed at that point.
                picPrevDisabled.BringToFront()
            End If
        End If

        'If we are in MiniMode then refresh the label showing how many tracks there are.
        If m_bInMiniMode Then
            SetMiniModeHeader()
        End If

    End Sub

    ''*********************
    ''* Get the first cover image file in the passed dir
    ''*********************
    Private Function GetCoverImage(ByVal sCoverPath As String) As String

        Dim sCoverFile As String

        'Check if it's a jpg if not check for jpgs in that dir and return
        '    the first one.
        If Microsoft.VisualBasic.Right(sCoverPath, 3) <> "jpg" Then
            'Check for a cover image in the root dir.
            sCoverFile = Dir(sCoverPath & "\*.jpg")
            If sCoverFile <> "" Then
                GetCoverImage = sCoverPath & "\" & sCoverFile
            Else
                GetCoverImage = ""
            End If

        Else
            'Then the track is itself a jpg and return this, while the file is still there.
            If Dir(sCoverPath) <> "" Then GetCoverImage = sCoverPath
        End If

    End Function

    ''*********************
    ''* Set the m_iCurrentTrackIndex and return it to the caller.
    ''*********************
    Private Function GetCurrentPlayingTrackIndex(ByVal sTrackURL As String) As Integer

        Dim lCount As Integer
        Dim mMedia As Microsoft.MediaPlayer.Interop.IWMPMedia

        'Look through the playlist to see which item it is.
        For lCount = 0 To lvwPlaylist.Items.Count - 1
            ' This relies on the player's playlist and lvwPlaylist holding the same items at the
            ' same indexes. AddToPlaylist appends to both and RemoveFromPlaylist removes the same
            ' index from both, and any other change must keep them in step.
            mMedia = mediaPlayerObj.currentPlaylist(lCount)

            If (mediaPlayerObj.currentMedia.isIdentical(mMedia)) Then
                m_iCurrentTrackIndex = lCount
                ' When no item matches, the function returns 0, the Integer default, and
                ' m_iCurrentTrackIndex keeps its old value. So a result of 0 does not prove the
                ' first track is playing.
                GetCurrentPlayingTrackIndex = lCount

                Exit For
            End If
        Next

    End Function

    ''*********************
    ''* Play this track.
    ''*********************
    Private Sub PlayTrack(ByVal sTrackURL As String)

        mediaPlayerObj.URL = sTrackURL
        mediaPlayerObj.Ctlcontrols.play()

        picNormalPauseUp.BringToFront()

    End Sub

    ''*********************
    ''* Set the current track to bold in the listview. Start with the mediaplayerobj itself.
    ''*********************
    Private Sub BoldCurrentTrack()

        Dim lCount As Integer

        For lCount = 0 To lvwPlaylist.Items.Count - 1
            ' m_iCurrentTrackIndex must already be set, e.g. by GetCurrentPlayingTrackIndex; this
            ' loop only reads it. Mini mode uses 7-point text and normal mode 8-point, matching
            ' the playlist font set in Form_Load.
            If lCount = m_iCurrentTrackIndex Then
                If m_bInMiniMode Then
                    With lvwPlaylist.Items(lCount)
                        .Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Bold)
                        .BackColor = System.Drawing.Color.MidnightBlue
                        .ForeColor = System.Drawing.Color.White
                    End With
                Else
                    With lvwPlaylist.Items(lCount)
                        .Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Bold)
                        .BackColor = System.Drawing.Color.MidnightBlue
                        .ForeColor = System.Drawing.Color.White
                    End With
                End If
            Else
                If m_bInMiniMode Then
                    'Make the font not bold.
                    With lvwPlaylist.Items(lCount)
                        .Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Regular)
                        .BackColor = System.Drawing.Color.FromArgb(80, 122, 164)
                        .ForeColor = System.Drawing.Color.White
                    End With
                Else
                    'Make the font not bold.
                    With lvwPlaylist.Items(lCount)
                        .Font = New System.Drawing.Font("Tahoma", 8, FontStyle.Regular)
                        .BackColor = System.Drawing.Color.SteelBlue
                        .ForeColor = System.Drawing.Color.White
                    End With
                End If
            End If
        Next

        'Hide the playlist (to stop flicker) and display the black div, then bring the playlist back.
        picDummyPlaylist.BringToFront()
        lvwPlaylist.BringToFront()

    End Sub

    ''*********************
    ''* Check that the file type of the current item is in our list of allowed file types.
    ''*********************
    Private Function IsFileExtensionOK(ByVal sFileNameExtension As String) As Boolean

        Dim lCount As Integer

        'Loop through the list of allowed file types to see if this one matches.
        For lCount = 0 To saAllFileTypes.Length - 1
            ' Plain "=" is case-sensitive under the default binary Option Compare, so "MP3" does
            ' not match an "mp3" entry.
            If saAllFileTypes(lCount) = sFileNameExtension Then
                IsFileExtensionOK = True
                Exit Function
            End If
        Next

        'If we didn't find it by this point then it didn't match any allowed type.
        IsFileExtensionOK = False

    End Function

    ''' <summary>
    ''' Lists the playable files directly inside sDir, not those in its sub-folders, then decides
    ''' whether to show a cover. sDir has no trailing "\".
    ''' </summary>
    Public Sub PopulateTracks(ByVal sDir As String)

        Dim sTrackName As String
        Dim lvwTrackItem As ListViewItem
        Dim sSubDirs As String

        lvwTracks.Items.Clear()

        ' Add the tracks in the root dir to the listview and add a tag on the properties
        ' so that we can simply add the value to the track when we add it.
        sTrackName = Dir(sDir & "\")
        Do While sTrackName <> ""
            ' The extension is taken as the last three characters of the name, so "song.mp3" gives
            ' "mp3" while "song.flac" gives "lac". The config entries must be three-character
            ' suffixes without the dot.
            If IsFileExtensionOK(Microsoft.VisualBasic.Right(sTrackName, 3)) Then
                ' Set the correct icon for the file depending on whether it is a video or audio file.
                If IsVideoFile(Microsoft.VisualBasic.Right(sTrackName, 3)) Then
                    lvwTrackItem = lvwTracks.Items.Add(sTrackName, 2)
                Else
                    lvwTrackItem = lvwTracks.Items.Add(sTrackName, 1)
                End If
                ' This full path is what a double click or an album add passes to AddToPlaylist.
                lvwTrackItem.Tag = sDir & "\" & sTrackName
            End If
            sTrackName = Dir()
        Loop

        'Check if there are sub-dirs.
        On Error GoTo NoSubDirs
        sSubDirs = Dir(sDir & "\", FileAttribute.Directory)
        Do While sSubDirs = "." Or sSubDirs = ".."
            sSubDirs = Dir()
        Loop
        ' Only the first entry Dir returns, past "." and "..", is tested. If it is a folder, this
        ' is treated as an artist folder and the cover is hidden. VB's And evaluates both sides, so
        ' GetAttr runs even when Dir returned an empty string.
        If sSubDirs <> "" And (GetAttr(sDir & "\" & sSubDirs) And FileAttribute.Directory) = FileAttribute.Directory Then
            'Hide the album cover.
            picAlbumCover.Visible = False
        Else
            'Make sure that the album cover is displayed.
            picAlbumCover.Visible = True

            ' Insert the album cover if there is one, then check if there is a jpeg file in the
            ' album directory.
            If GetCoverImage(sDir) <> "" Then
                ' Image.FromFile keeps the jpg file open for as long as the image is in use.
                picAlbumCover.Image = Image.FromFile(GetCoverImage(sDir).Replace("\", Path.DirectorySeparatorChar))
            Else
                ' Index 0 of imgListAlbumCover is the picture shown when the folder has no jpg.
                picAlbumCover.Image = imgListAlbumCover.Images(0)
            End If
        End If

' On Error GoTo jumps here from any failure in the sub-folder or cover steps, such as an
' unreadable folder or image file. The track list filled above stays, but the cover may be left as
' it was before the call.
NoSubDirs:

    End Sub

    ''*********************
    ''* When a track is double clicked in the track list then it should be added into the playlist.
    ''* First clear the playlist of everything so that we only add the single track.
    ''*********************
    Private Sub lvwTracks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwTracks.DoubleClick

        'Clear the playlist of anything that is in it.
        lvwPlaylist.Items.Clear()

        ' The cover folder comes from the selected tree node, not from the track's own folder.
        AddToPlaylist(lvwTracks.SelectedItems(0).Tag, treeAlbums.SelectedNode.Tag)

    End Sub

    ''*********************
    ''* When the album cover is double-clicked, add the full album to the playlist
    ''*********************
    Private Sub picAlbumCover_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles picAlbumCover.DoubleClick

        Dim lCount As Integer

        'First, add all the tracks in the root dir to the playlist.
        For lCount = 0 To lvwTracks.Items.Count - 1

            ' Tracks are added in list order. If the playlist was empty, the first call starts
            ' playback and the rest queue behind it.
            AddToPlaylist(lvwTracks.Items(lCount).Tag, treeAlbums.SelectedNode.Tag)

        Next

    End Sub

#Region "Media player message handlers"

    ''*********************
    ''* When the player state changes then make sure that we update the buttons accordingly.
    ''*********************
    Private Sub mediaPlayerObj_PlayStateChange(ByVal sender As System.Object, ByVal e As AxMicrosoft.MediaPlayer.Interop._WMPOCXEvents_PlayStateChangeEvent) Handles mediaPlayerObj.PlayStateChange

        If mediaPlayerObj.playState = Microsoft.MediaPlayer.Interop.WMPPlayState.wmppsPlaying Then
            timerTrackTime.Start()

            timerProgress.Start()
            picPauseUp.BringToFront()
            picNormalPauseUp.BringToFront()
            ' BoldCurrentTrack reads m_iCurrentTrackIndex as it stands; this handler does not
            ' update it.
            BoldCurrentTrack()

        ElseIf mediaPlayerObj.playState = Microsoft.MediaPlayer.Interop.WMPPlayState.wmppsMediaEnded Then
            picPlayUp.BringToFront()
            picNormalPlayUp.BringToFront()
        End If

    End Sub


#End Region

End Class

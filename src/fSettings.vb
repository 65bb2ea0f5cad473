' Edits the media paths and accepted file types, keeping them in three places: the form's text
' boxes and check boxes, the shared values on mMediaBox, and the appSettings entries of a .config
' file. On load, the form copies the mMediaBox values into its controls. When the save-and-close
' picture is released, it checks both paths, writes the controls to the config file, then copies
' them back to mMediaBox and rebuilds its split type arrays. The type lists are pipe-separated
' strings: GetAudioFiles and GetVideoFiles build them from the check boxes, and SetAudioFiles and
' SetVideoFiles read them back into the boxes. Picture boxes act as buttons: pressing one brings
' its "On" image forward, and releasing it restores the "Off" image before acting.
Option Strict On
Option Explicit On

Imports System.IO
Imports System.Xml

Public Class fSettings

    Private Structure BrowseInfo
        Dim hwndOwner As Integer
        Dim pIDLRoot As Integer
        Dim pszDisplayName As Integer
        Dim lpszTitle As Integer
        Dim ulFlags As Integer
        Dim lpfnCallback As Integer
        Dim lParam As Integer
        Dim iImage As Integer
    End Structure

    ''' <summary>
    ''' Stays Nothing unless the exit picture is released, which sets it to "Exit".
    ''' </summary>
    Private m_sResults As String

    Public ReadOnly Property Results() As String
        Get
            Return m_sResults
        End Get
    End Property

    ''' <summary>
    ''' Both paths must be non-empty, and whitespace counts as a path. On failure the user is told
    ''' and the form stays open, because both save and cancel close only when this returns True.
    ''' </summary>
    Private Function CheckPaths() As Boolean
        If txtMP3Path.Text = "" Or txtPlaylistPath.Text = "" Then
            MessageBox.Show("Please enter a path for both MP3's and Playlists", "Mediabox Settings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CheckPaths = False
        Else
            CheckPaths = True
        End If
    End Function

    ''' <summary>
    ''' Only rewrites the value of add entries that already exist under appSettings. A key missing
    ''' from the file is not created, and other keys are left as they are. The file name is the path
    ''' from GetProgramPath plus ".config".
    ''' </summary>
    Private Sub SaveConfig()
        Dim sMBPath As String
        Dim xmlDoc As XmlDocument
        Dim xmlNode As XmlNode

        ' Get the Mediabox directory
        sMBPath = mMediaBox.GetProgramPath()

        xmlDoc = New XmlDocument
        ' Stops the load from fetching external resources that the file may reference.
        xmlDoc.XmlResolver = Nothing
        ' Load the config file
        xmlDoc.Load(sMBPath & ".config")

        ' Loop through the "configuration" Node
        For Each xmlNode In xmlDoc("configuration")("appSettings")
            ' Check if this Node is an "add" Node
            If xmlNode.Name = "add" Then
                ' Check if this Node is the MP3Path key
                If xmlNode.Attributes.GetNamedItem("key").Value = "MP3Path" Then
                    ' Set the MP3Path value
                    xmlNode.Attributes.GetNamedItem("value").Value = txtMP3Path.Text
                End If
                ' Check if this Node is the PlaylistPath key
                If xmlNode.Attributes.GetNamedItem("key").Value = "PlaylistPath" Then
                    ' Set the PlaylistPath value
                    xmlNode.Attributes.GetNamedItem("value").Value = txtPlaylistPath.Text
                End If
                ' Check if this Node is the AudioFileTypes key
                If xmlNode.Attributes.GetNamedItem("key").Value = "AudioFileTypes" Then
                    ' Set the AudioFileTypes value
                    xmlNode.Attributes.GetNamedItem("value").Value = GetAudioFiles()
                End If
                ' Check if this Node is the VideoFileTypes key
                If xmlNode.Attributes.GetNamedItem("key").Value = "VideoFileTypes" Then
                    ' Set the VideoFileTypes value
                    xmlNode.Attributes.GetNamedItem("value").Value = GetVideoFiles()
                End If
            End If
        Next

        ' Save the Config file
        xmlDoc.Save(sMBPath & ".config")
    End Sub

    Private Sub btnMP3Path_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMP3Path.Click
        Dim sPath As String

        ' An empty result leaves the text box unchanged. Otherwise a trailing backslash is added,
        ' so the stored path ends in a separator.
        sPath = mMediaBox.BrowseForFolder(Me.Handle.ToInt32(), "")
        If sPath <> "" Then
            txtMP3Path.Text = sPath & "\"
        End If
    End Sub

    Private Sub btnPlaylistPath_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPlaylistPath.Click
        Dim sPath As String
        ' Same as the MP3 browse: the backslash is added only when a non-empty folder comes back.
        sPath = mMediaBox.BrowseForFolder(Me.Handle.ToInt32(), "")
        If sPath <> "" Then
            txtPlaylistPath.Text = sPath & "\"
        End If
    End Sub

    Private Sub fSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Controls are filled only from non-empty values, so an empty setting leaves the controls
        ' as the designer set them. The exit pictures are hidden once an MP3 path exists, so
        ' exiting, and with it a Results of "Exit", is offered only while that path is empty.
        If mMediaBox.gMP3Path <> "" Then
            txtMP3Path.Text = mMediaBox.gMP3Path
            picExitOff.Visible = False
            picExitOn.Visible = False
        End If
        If mMediaBox.gPlaylistPath <> "" Then
            txtPlaylistPath.Text = mMediaBox.gPlaylistPath
        End If
        ' The Set routines only tick boxes and never clear them.
        If mMediaBox.gAudioFileTypes <> "" Then
            SetAudioFiles()
        End If
        If mMediaBox.gVideoFileTypes <> "" Then
            SetVideoFiles()
        End If
        chkMP3.BackColor = Color.FromArgb(61, 99, 135)
        chkWMA.BackColor = Color.FromArgb(61, 99, 135)
        chkWAV.BackColor = Color.FromArgb(61, 99, 135)
        chkMPG.BackColor = Color.FromArgb(61, 99, 135)
        chkMPEG.BackColor = Color.FromArgb(61, 99, 135)
        chkAVI.BackColor = Color.FromArgb(61, 99, 135)
        chkASF.BackColor = Color.FromArgb(61, 99, 135)
    End Sub


    ''' <summary>
    ''' Pressing raises the On image over the Off one; the matching MouseUp raises the Off image
    ''' again.
    ''' </summary>
    Private Sub picExitOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picExitOff.MouseDown
        picExitOn.BringToFront()
    End Sub

    Private Sub picExitOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picExitOff.MouseUp
        picExitOff.BringToFront()
        m_sResults = "Exit"
        Me.Close()
    End Sub

    Private Sub picSaveCloseOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSaveCloseOff.MouseDown
        picSaveCloseOn.BringToFront()
    End Sub

    Private Sub picSaveCloseOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picSaveCloseOff.MouseUp
        picSaveCloseOff.BringToFront()
        ' The config file is written from the controls before mMediaBox is updated. saAllFileTypes
        ' comes from joining the two lists, so audio "mp3" and video "avi" give {"mp3", "avi"},
        ' while an empty audio list gives "|avi" and a leading empty element.
        If CheckPaths() = True Then
            SaveConfig()
            mMediaBox.gMP3Path = txtMP3Path.Text
            mMediaBox.gPlaylistPath = txtPlaylistPath.Text
            mMediaBox.gAudioFileTypes = GetAudioFiles()
            mMediaBox.gVideoFileTypes = GetVideoFiles()
            mMediaBox.saAudioFileTypes = Split(mMediaBox.gAudioFileTypes, "|")
            mMediaBox.saVideoFileTypes = Split(mMediaBox.gVideoFileTypes, "|")
            mMediaBox.saAllFileTypes = Split(mMediaBox.gAudioFileTypes & "|" & mMediaBox.gVideoFileTypes, "|")
            Me.Close()
        End If
    End Sub

    Private Sub picCancelOff_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picCancelOff.MouseDown
        picCancelOn.BringToFront()
    End Sub

    Private Sub picCancelOff_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picCancelOff.MouseUp
        picCancelOff.BringToFront()
        ' Cancel neither saves nor changes mMediaBox, but it still needs both paths filled, so the
        ' form cannot be left this way with either path empty.
        If CheckPaths() = True Then
            Me.Close()
        End If
    End Sub


    Private Function GetAudioFiles() As String
        Dim sList As String

        sList = ""
        ' The first box assigns rather than appends, and the last box adds no separator. For
        ' example, all three ticked gives "mp3|wma|wav". A separator left at the end, when the last
        ' box is unticked, is dropped.
        If chkMP3.Checked = True Then
            sList = chkMP3.Text & "|"
        End If
        If chkWMA.Checked = True Then
            sList = sList & chkWMA.Text & "|"
        End If
        If chkWAV.Checked = True Then
            sList = sList & chkWAV.Text
        End If

        GetAudioFiles = sList.TrimEnd("|"c)
    End Function

    Private Function GetVideoFiles() As String
        Dim sList As String

        sList = ""
        ' Same pattern as GetAudioFiles over four boxes. With only MPG and AVI ticked, the text is
        ' the MPG text, a pipe, the AVI text and a trailing pipe, which TrimEnd removes.
        If chkMPG.Checked = True Then
            sList = chkMPG.Text & "|"
        End If
        If chkMPEG.Checked = True Then
            sList = sList & chkMPEG.Text & "|"
        End If
        If chkAVI.Checked = True Then
            sList = sList & chkAVI.Text & "|"
        End If
        If chkASF.Checked = True Then
            sList = sList & chkASF.Text
        End If

        GetVideoFiles = sList.TrimEnd("|"c)
    End Function

    Private Sub SetAudioFiles()
        ' Matching is exact and case-sensitive, unknown tokens are ignored and repeats are
        ' harmless. For "mp3|wav", MP3 and WAV are ticked and WMA keeps whatever state it had.
        Dim saFiles() As String = Split(mMediaBox.gAudioFileTypes, "|")

        For ii As Integer = 0 To UBound(saFiles)
            If saFiles(ii) = "mp3" Then
                chkMP3.Checked = True
            End If
            If saFiles(ii) = "wma" Then
                chkWMA.Checked = True
            End If
            If saFiles(ii) = "wav" Then
                chkWAV.Checked = True
            End If
        Next ii
    End Sub

    Private Sub SetVideoFiles()
        ' Same matching as SetAudioFiles, over the four video types.
        Dim saFiles() As String = Split(mMediaBox.gVideoFileTypes, "|")

        For ii As Integer = 0 To UBound(saFiles)
            If saFiles(ii) = "mpg" Then
                chkMPG.Checked = True
            End If
            If saFiles(ii) = "mpeg" Then
                chkMPEG.Checked = True
            End If
            If saFiles(ii) = "avi" Then
                chkAVI.Checked = True
            End If
            If saFiles(ii) = "asf" Then
                chkASF.Checked = True
            End If
        Next ii
    End Sub

End Class

Partial Class fMediaBox
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	' The mini bar's height, the mini panel's width and the playlist's top in full mode.
	Private Const MINI_MODE_HEIGHT As Integer = 40
	Private Const MINI_MODE_WIDTH As Integer = 388
	Private Const PLAYLIST_TOP As Integer = 314
	' The height of one row of the mini playlist, in its 7-point font.
	Private Const MINI_MODE_TRACK_HEIGHT As Integer = 15
	' How many tracks Random All adds to the playlist.
	Private Const RANDOM_ALL_TRACKS As Integer = 25

	Private m_iCurrentTrackIndex As Integer
	Private m_bRandomMode As Boolean
	Private m_bInMiniMode As Boolean
	Private m_bMiniPlaylistOpen As Boolean
	Private m_bFormMouseDown As Boolean
	' The player starts at volume 50, and play sets this level again until a pause stores another.
	Private m_iVolumeLevel As Integer = 50
	Private m_iMiniX As Integer
	Private m_iMiniY As Integer
	Private m_iMiniModePlaylistHeight As Integer
	Private m_iMiniModeTracksBeforeScroll As Integer
	' Where the full window was when it went to mini mode.
	Private m_rFullModeBounds As System.Drawing.Rectangle
	Private m_iGrabX As Integer
	Private m_iGrabY As Integer

	Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
	Friend WithEvents ListView1 As System.Windows.Forms.ListView
	Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
	Friend WithEvents picNextCover As System.Windows.Forms.PictureBox
	Friend WithEvents clmArtist As System.Windows.Forms.ColumnHeader
	Friend WithEvents imglstIcons As System.Windows.Forms.ImageList
	Friend WithEvents lvwTracks As System.Windows.Forms.ListView
	Friend WithEvents clm As System.Windows.Forms.ColumnHeader
	Friend WithEvents picAlbumCover As System.Windows.Forms.PictureBox
	Friend WithEvents treeAlbums As System.Windows.Forms.TreeView
	Friend WithEvents mediaPlayerObj As AxMicrosoft.MediaPlayer.Interop.AxWindowsMediaPlayer
	Friend WithEvents picCurrentCover As System.Windows.Forms.PictureBox
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents picMinimiseAll As System.Windows.Forms.PictureBox
	Friend WithEvents picClose As System.Windows.Forms.PictureBox
	Friend WithEvents picSettings As System.Windows.Forms.PictureBox
	Friend WithEvents sfdPlaylist As System.Windows.Forms.SaveFileDialog
	Friend WithEvents ofdPlaylist As System.Windows.Forms.OpenFileDialog
	Friend WithEvents picAddToPlaylistDown As System.Windows.Forms.PictureBox
	Friend WithEvents picAddToPlaylistUp As System.Windows.Forms.PictureBox
	Friend WithEvents picCloseDown As System.Windows.Forms.PictureBox
	Friend WithEvents picMinimiseAllDown As System.Windows.Forms.PictureBox
	Friend WithEvents picSettingsDown As System.Windows.Forms.PictureBox
	Friend WithEvents picMaximiseDown As System.Windows.Forms.PictureBox
	Friend WithEvents picMinimiseDown As System.Windows.Forms.PictureBox
	Friend WithEvents picQuickSearch As System.Windows.Forms.PictureBox
	Friend WithEvents picQuickSearchDown As System.Windows.Forms.PictureBox
	Friend WithEvents imgListAlbumCover As System.Windows.Forms.ImageList
	Friend WithEvents imgListLoading As System.Windows.Forms.ImageList
	Friend WithEvents picAbout As System.Windows.Forms.PictureBox
	Friend WithEvents picAboutDown As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox

	Friend WithEvents picZ As System.Windows.Forms.PictureBox
	Friend WithEvents picY As System.Windows.Forms.PictureBox
	Friend WithEvents picX As System.Windows.Forms.PictureBox
	Friend WithEvents picW As System.Windows.Forms.PictureBox
	Friend WithEvents picV As System.Windows.Forms.PictureBox
	Friend WithEvents lvwPlaylist As System.Windows.Forms.ListView
	Friend WithEvents picDummyPlaylist As System.Windows.Forms.PictureBox
	Friend WithEvents lblRandomTracks As System.Windows.Forms.Label
	Friend WithEvents picRandomAllOffUp As System.Windows.Forms.PictureBox
	Friend WithEvents picRandomAllOnDown As System.Windows.Forms.PictureBox
	Friend WithEvents picRandomAllOnUp As System.Windows.Forms.PictureBox
	Friend WithEvents picRandomAllOffDown As System.Windows.Forms.PictureBox
	Friend WithEvents clmTrackName As System.Windows.Forms.ColumnHeader
	Friend WithEvents clmDuration As System.Windows.Forms.ColumnHeader
	Friend WithEvents clmTrackPath As System.Windows.Forms.ColumnHeader
	Friend WithEvents clmCoverPath As System.Windows.Forms.ColumnHeader
	Friend WithEvents picVolOff As System.Windows.Forms.PictureBox
End Class

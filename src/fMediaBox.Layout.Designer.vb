Partial Public Class fMediaBox
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMediaBox))
        Me.imglstIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.lvwTracks = New System.Windows.Forms.ListView()
        Me.clm = New System.Windows.Forms.ColumnHeader()
        Me.picAlbumCover = New System.Windows.Forms.PictureBox()
        Me.treeAlbums = New System.Windows.Forms.TreeView()
        Me.picRemoveAllUp = New System.Windows.Forms.PictureBox()
        Me.mediaPlayerObj = New AxMicrosoft.MediaPlayer.Interop.AxWindowsMediaPlayer()
        Me.picCurrentCover = New System.Windows.Forms.PictureBox()
        Me.picRemoveSelectedUp = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.picAddToPlaylistUp = New System.Windows.Forms.PictureBox()
        Me.picAddToPlaylistDown = New System.Windows.Forms.PictureBox()
        Me.picMoveUpDown = New System.Windows.Forms.PictureBox()
        Me.picMoveDownUp = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picMinimiseAll = New System.Windows.Forms.PictureBox()
        Me.picClose = New System.Windows.Forms.PictureBox()
        Me.picSettings = New System.Windows.Forms.PictureBox()
        Me.picSavePlaylistUp = New System.Windows.Forms.PictureBox()
        Me.picLoadPlaylistUp = New System.Windows.Forms.PictureBox()
        Me.picCloseDown = New System.Windows.Forms.PictureBox()
        Me.picMinimiseAllDown = New System.Windows.Forms.PictureBox()
        Me.picSettingsDown = New System.Windows.Forms.PictureBox()
        Me.picRemoveAllDown = New System.Windows.Forms.PictureBox()
        Me.picRemoveSelectedDown = New System.Windows.Forms.PictureBox()
        Me.picLoadPlaylistDown = New System.Windows.Forms.PictureBox()
        Me.picSavePlaylistDown = New System.Windows.Forms.PictureBox()
        Me.picMaximiseDown = New System.Windows.Forms.PictureBox()
        Me.picMinimiseDown = New System.Windows.Forms.PictureBox()
        Me.picAbout = New System.Windows.Forms.PictureBox()
        Me.picAboutDown = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.picRepeatOffUp = New System.Windows.Forms.PictureBox()
        Me.picMinimodeDown = New System.Windows.Forms.PictureBox()
        Me.picMinimodeUp = New System.Windows.Forms.PictureBox()
        Me.picCloseMini = New System.Windows.Forms.PictureBox()
        Me.picSwitchBack = New System.Windows.Forms.PictureBox()
        Me.picPlaylistUp = New System.Windows.Forms.PictureBox()
        Me.picRepeatOffDown = New System.Windows.Forms.PictureBox()
        Me.picRepeatOnUp = New System.Windows.Forms.PictureBox()
        Me.picRepeatOnDown = New System.Windows.Forms.PictureBox()
        Me.picRandomOffUp = New System.Windows.Forms.PictureBox()
        Me.picRandomOffDown = New System.Windows.Forms.PictureBox()
        Me.picRandomOnDown = New System.Windows.Forms.PictureBox()
        Me.picRandomOnUp = New System.Windows.Forms.PictureBox()
        Me.picMoveUpUp = New System.Windows.Forms.PictureBox()
        Me.picMoveDownDown = New System.Windows.Forms.PictureBox()
        Me.picVideoOffDown = New System.Windows.Forms.PictureBox()
        Me.picVideoOnUp = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.picProgressPeek = New System.Windows.Forms.PictureBox()
        Me.picProgress = New System.Windows.Forms.PictureBox()
        Me.picVideoOffUp = New System.Windows.Forms.PictureBox()
        Me.picNormalPrevDisabled = New System.Windows.Forms.PictureBox()
        Me.picNormalPrevDown = New System.Windows.Forms.PictureBox()
        Me.picNormalPrevUp = New System.Windows.Forms.PictureBox()
        Me.picNormalPlayUp = New System.Windows.Forms.PictureBox()
        Me.picNormalPlayDown = New System.Windows.Forms.PictureBox()
        Me.picNormalPauseUp = New System.Windows.Forms.PictureBox()
        Me.picNormalPauseDown = New System.Windows.Forms.PictureBox()
        Me.picNormalStopUp = New System.Windows.Forms.PictureBox()
        Me.picNormalStopDown = New System.Windows.Forms.PictureBox()
        Me.picNormalNextDisabled = New System.Windows.Forms.PictureBox()
        Me.picNormalNextDown = New System.Windows.Forms.PictureBox()
        Me.picNormalNextUp = New System.Windows.Forms.PictureBox()
        Me.sfdPlaylist = New System.Windows.Forms.SaveFileDialog()
        Me.ofdPlaylist = New System.Windows.Forms.OpenFileDialog()
        Me.picQuickSearch = New System.Windows.Forms.PictureBox()
        Me.picQuickSearchDown = New System.Windows.Forms.PictureBox()
        Me.imgListAlbumCover = New System.Windows.Forms.ImageList(Me.components)
        Me.imgListLoading = New System.Windows.Forms.ImageList(Me.components)
        Me.picZ = New System.Windows.Forms.PictureBox()
        Me.picY = New System.Windows.Forms.PictureBox()
        Me.picX = New System.Windows.Forms.PictureBox()
        Me.picW = New System.Windows.Forms.PictureBox()
        Me.picV = New System.Windows.Forms.PictureBox()
        Me.picU = New System.Windows.Forms.PictureBox()
        Me.picT = New System.Windows.Forms.PictureBox()
        Me.picS = New System.Windows.Forms.PictureBox()
        Me.picR = New System.Windows.Forms.PictureBox()
        Me.picQ = New System.Windows.Forms.PictureBox()
        Me.picP = New System.Windows.Forms.PictureBox()
        Me.picO = New System.Windows.Forms.PictureBox()
        Me.picN = New System.Windows.Forms.PictureBox()
        Me.picM = New System.Windows.Forms.PictureBox()
        Me.picL = New System.Windows.Forms.PictureBox()
        Me.picK = New System.Windows.Forms.PictureBox()
        Me.picJ = New System.Windows.Forms.PictureBox()
        Me.picI = New System.Windows.Forms.PictureBox()
        Me.picH = New System.Windows.Forms.PictureBox()
        Me.picG = New System.Windows.Forms.PictureBox()
        Me.picF = New System.Windows.Forms.PictureBox()
        Me.picE = New System.Windows.Forms.PictureBox()
        Me.picD = New System.Windows.Forms.PictureBox()
        Me.picC = New System.Windows.Forms.PictureBox()
        Me.picB = New System.Windows.Forms.PictureBox()
        Me.picA = New System.Windows.Forms.PictureBox()
        Me.picHash = New System.Windows.Forms.PictureBox()
        Me.picZDown = New System.Windows.Forms.PictureBox()
        Me.picHashDown = New System.Windows.Forms.PictureBox()
        Me.picADown = New System.Windows.Forms.PictureBox()
        Me.picBDown = New System.Windows.Forms.PictureBox()
        Me.picCDown = New System.Windows.Forms.PictureBox()
        Me.picDDown = New System.Windows.Forms.PictureBox()
        Me.picEDown = New System.Windows.Forms.PictureBox()
        Me.picFDown = New System.Windows.Forms.PictureBox()
        Me.picGDown = New System.Windows.Forms.PictureBox()
        Me.picHDown = New System.Windows.Forms.PictureBox()
        Me.picIDown = New System.Windows.Forms.PictureBox()
        Me.picJDown = New System.Windows.Forms.PictureBox()
        Me.picKDown = New System.Windows.Forms.PictureBox()
        Me.picLDown = New System.Windows.Forms.PictureBox()
        Me.picMDown = New System.Windows.Forms.PictureBox()
        Me.picNDown = New System.Windows.Forms.PictureBox()
        Me.picODown = New System.Windows.Forms.PictureBox()
        Me.picPDown = New System.Windows.Forms.PictureBox()
        Me.picQDown = New System.Windows.Forms.PictureBox()
        Me.picRDown = New System.Windows.Forms.PictureBox()
        Me.picSDown = New System.Windows.Forms.PictureBox()
        Me.picTDown = New System.Windows.Forms.PictureBox()
        Me.picUDown = New System.Windows.Forms.PictureBox()
        Me.picVDown = New System.Windows.Forms.PictureBox()
        Me.picWDown = New System.Windows.Forms.PictureBox()
        Me.picXDown = New System.Windows.Forms.PictureBox()
        Me.picYDown = New System.Windows.Forms.PictureBox()
        Me.timerTrackTime = New System.Windows.Forms.Timer(Me.components)
        Me.timerTrackInfo = New System.Windows.Forms.Timer(Me.components)
        Me.ttTrackInfo = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMiniMode = New System.Windows.Forms.Panel()
        Me.lblTrackTimeMini = New System.Windows.Forms.Label()
        Me.picVolOn = New System.Windows.Forms.PictureBox()
        Me.lblAlbumName = New System.Windows.Forms.Label()
        Me.lblTrackName = New System.Windows.Forms.Label()
        Me.picStopUp = New System.Windows.Forms.PictureBox()
        Me.picPlaylistDown = New System.Windows.Forms.PictureBox()
        Me.picStopDown = New System.Windows.Forms.PictureBox()
        Me.picSwitchBackDown = New System.Windows.Forms.PictureBox()
        Me.picFooter = New System.Windows.Forms.PictureBox()
        Me.picMiniHeader = New System.Windows.Forms.PictureBox()
        Me.picPlayUp = New System.Windows.Forms.PictureBox()
        Me.picPauseDown = New System.Windows.Forms.PictureBox()
        Me.picPlayDown = New System.Windows.Forms.PictureBox()
        Me.picPauseUp = New System.Windows.Forms.PictureBox()
        Me.picNextUp = New System.Windows.Forms.PictureBox()
        Me.picNextDown = New System.Windows.Forms.PictureBox()
        Me.picNextDisabled = New System.Windows.Forms.PictureBox()
        Me.picPrevUp = New System.Windows.Forms.PictureBox()
        Me.picPrevDisabled = New System.Windows.Forms.PictureBox()
        Me.picPrevDown = New System.Windows.Forms.PictureBox()
        Me.picCloseMiniDown = New System.Windows.Forms.PictureBox()
        Me.picVolOff = New System.Windows.Forms.PictureBox()
        Me.timerScroll = New System.Windows.Forms.Timer(Me.components)
        Me.pnlPlayer = New System.Windows.Forms.Panel()
        Me.picNormalVol100Off = New System.Windows.Forms.PictureBox()
        Me.picNormalVol20Off = New System.Windows.Forms.PictureBox()
        Me.picNormalVol40Off = New System.Windows.Forms.PictureBox()
        Me.picNormalVol60Off = New System.Windows.Forms.PictureBox()
        Me.picNormalVol80Off = New System.Windows.Forms.PictureBox()
        Me.picNormalVol100On = New System.Windows.Forms.PictureBox()
        Me.picNormalVol80On = New System.Windows.Forms.PictureBox()
        Me.picNormalVol60On = New System.Windows.Forms.PictureBox()
        Me.picNormalVol40On = New System.Windows.Forms.PictureBox()
        Me.picNormalVol20On = New System.Windows.Forms.PictureBox()
        Me.lblNormalTrackTime = New System.Windows.Forms.Label()
        Me.lblNormalTrackName = New System.Windows.Forms.Label()
        Me.lblNormalAlbumName = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.timerProgress = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.picNextCover = New System.Windows.Forms.PictureBox()
        Me.clmArtist = New System.Windows.Forms.ColumnHeader()
        Me.clmTrackName = New System.Windows.Forms.ColumnHeader()
        Me.clmDuration = New System.Windows.Forms.ColumnHeader()
        Me.clmTrackPath = New System.Windows.Forms.ColumnHeader()
        Me.clmCoverPath = New System.Windows.Forms.ColumnHeader()
        Me.lvwPlaylist = New System.Windows.Forms.ListView()
        Me.picDummyPlaylist = New System.Windows.Forms.PictureBox()
        Me.lblRandomTracks = New System.Windows.Forms.Label()
        Me.picRandomAllOffUp = New System.Windows.Forms.PictureBox()
        Me.picRandomAllOnDown = New System.Windows.Forms.PictureBox()
        Me.picRandomAllOnUp = New System.Windows.Forms.PictureBox()
        Me.picRandomAllOffDown = New System.Windows.Forms.PictureBox()
        CType(Me.picAlbumCover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRemoveAllUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mediaPlayerObj, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCurrentCover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRemoveSelectedUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAddToPlaylistUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAddToPlaylistDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMoveUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMoveDownUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimiseAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSavePlaylistUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLoadPlaylistUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCloseDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimiseAllDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSettingsDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRemoveAllDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRemoveSelectedDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLoadPlaylistDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSavePlaylistDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMaximiseDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimiseDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAboutDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRepeatOffUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimodeDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMinimodeUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCloseMini, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlaylistUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRepeatOffDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRepeatOnUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRepeatOnDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomOffUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomOffDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomOnDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomOnUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMoveUpUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMoveDownDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVideoOffDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVideoOnUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProgressPeek, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVideoOffUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPrevDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPrevDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPrevUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPlayUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPlayDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPauseUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalPauseDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalStopUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalStopDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalNextDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalNextDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalNextUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuickSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQuickSearchDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picZDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHashDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picADown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picJDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picODown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picQDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picXDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMiniMode.SuspendLayout()
        CType(Me.picVolOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStopUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlaylistDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStopDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchBackDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMiniHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlayUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPauseDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPlayDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPauseUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNextUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNextDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNextDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrevUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrevDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrevDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCloseMiniDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVolOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPlayer.SuspendLayout()
        CType(Me.picNormalVol100Off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol20Off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol40Off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol60Off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol80Off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol100On, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol80On, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol60On, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol40On, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNormalVol20On, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNextCover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDummyPlaylist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomAllOffUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomAllOnDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomAllOnUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRandomAllOffDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imglstIcons
        '
        Me.imglstIcons.ImageStream = CType(resources.GetObject("imglstIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imglstIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.imglstIcons.Images.SetKeyName(0, "")
        Me.imglstIcons.Images.SetKeyName(1, "")
        Me.imglstIcons.Images.SetKeyName(2, "")
        '
        'lvwTracks
        '
        Me.lvwTracks.BackColor = System.Drawing.Color.SteelBlue
        Me.lvwTracks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clm})
        Me.lvwTracks.ForeColor = System.Drawing.Color.White
        Me.lvwTracks.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwTracks.Location = New System.Drawing.Point(368, 73)
        Me.lvwTracks.Name = "lvwTracks"
        Me.lvwTracks.Size = New System.Drawing.Size(280, 362)
        Me.lvwTracks.SmallImageList = Me.imglstIcons
        Me.lvwTracks.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvwTracks.TabIndex = 71
        Me.lvwTracks.UseCompatibleStateImageBehavior = False
        Me.lvwTracks.View = System.Windows.Forms.View.Details
        '
        'clm
        '
        Me.clm.Text = "header"
        Me.clm.Width = 275
        '
        'picAlbumCover
        '
        Me.picAlbumCover.BackColor = System.Drawing.Color.SteelBlue
        Me.picAlbumCover.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAlbumCover.Location = New System.Drawing.Point(387, 486)
        Me.picAlbumCover.Name = "picAlbumCover"
        Me.picAlbumCover.Size = New System.Drawing.Size(242, 242)
        Me.picAlbumCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAlbumCover.TabIndex = 39
        Me.picAlbumCover.TabStop = False
        '
        'treeAlbums
        '
        Me.treeAlbums.BackColor = System.Drawing.Color.SteelBlue
        Me.treeAlbums.ForeColor = System.Drawing.Color.White
        Me.treeAlbums.Location = New System.Drawing.Point(100, 73)
        Me.treeAlbums.Name = "treeAlbums"
        Me.treeAlbums.Size = New System.Drawing.Size(260, 655)
        Me.treeAlbums.TabIndex = 70
        '
        'picRemoveAllUp
        '
        Me.picRemoveAllUp.BackgroundImage = CType(resources.GetObject("picRemoveAllUp.BackgroundImage"), System.Drawing.Image)
        Me.picRemoveAllUp.Location = New System.Drawing.Point(1164, 416)
        Me.picRemoveAllUp.Name = "picRemoveAllUp"
        Me.picRemoveAllUp.Size = New System.Drawing.Size(55, 36)
        Me.picRemoveAllUp.TabIndex = 74
        Me.picRemoveAllUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRemoveAllUp, "Remove All")
        '
        'mediaPlayerObj
        '
        Me.mediaPlayerObj.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mediaPlayerObj.Enabled = True
        Me.mediaPlayerObj.Location = New System.Drawing.Point(658, 610)
        Me.mediaPlayerObj.Name = "mediaPlayerObj"
        Me.mediaPlayerObj.OcxState = CType(resources.GetObject("mediaPlayerObj.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mediaPlayerObj.Size = New System.Drawing.Size(503, 45)
        Me.mediaPlayerObj.TabIndex = 72
        Me.mediaPlayerObj.Visible = False
        '
        'picCurrentCover
        '
        Me.picCurrentCover.BackColor = System.Drawing.Color.SteelBlue
        Me.picCurrentCover.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCurrentCover.Location = New System.Drawing.Point(705, 73)
        Me.picCurrentCover.Name = "picCurrentCover"
        Me.picCurrentCover.Size = New System.Drawing.Size(189, 181)
        Me.picCurrentCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCurrentCover.TabIndex = 79
        Me.picCurrentCover.TabStop = False
        '
        'picRemoveSelectedUp
        '
        Me.picRemoveSelectedUp.BackgroundImage = CType(resources.GetObject("picRemoveSelectedUp.BackgroundImage"), System.Drawing.Image)
        Me.picRemoveSelectedUp.Location = New System.Drawing.Point(1164, 376)
        Me.picRemoveSelectedUp.Name = "picRemoveSelectedUp"
        Me.picRemoveSelectedUp.Size = New System.Drawing.Size(55, 36)
        Me.picRemoveSelectedUp.TabIndex = 83
        Me.picRemoveSelectedUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRemoveSelectedUp, "Remove Selected Track")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(649, 259)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(579, 462)
        Me.PictureBox2.TabIndex = 88
        Me.PictureBox2.TabStop = False
        '
        'picAddToPlaylistUp
        '
        Me.picAddToPlaylistUp.Image = CType(resources.GetObject("picAddToPlaylistUp.Image"), System.Drawing.Image)
        Me.picAddToPlaylistUp.Location = New System.Drawing.Point(410, 443)
        Me.picAddToPlaylistUp.Name = "picAddToPlaylistUp"
        Me.picAddToPlaylistUp.Size = New System.Drawing.Size(197, 36)
        Me.picAddToPlaylistUp.TabIndex = 89
        Me.picAddToPlaylistUp.TabStop = False
        '
        'picAddToPlaylistDown
        '
        Me.picAddToPlaylistDown.Image = CType(resources.GetObject("picAddToPlaylistDown.Image"), System.Drawing.Image)
        Me.picAddToPlaylistDown.Location = New System.Drawing.Point(410, 443)
        Me.picAddToPlaylistDown.Name = "picAddToPlaylistDown"
        Me.picAddToPlaylistDown.Size = New System.Drawing.Size(197, 36)
        Me.picAddToPlaylistDown.TabIndex = 90
        Me.picAddToPlaylistDown.TabStop = False
        '
        'picMoveUpDown
        '
        Me.picMoveUpDown.BackgroundImage = CType(resources.GetObject("picMoveUpDown.BackgroundImage"), System.Drawing.Image)
        Me.picMoveUpDown.Location = New System.Drawing.Point(1164, 535)
        Me.picMoveUpDown.Name = "picMoveUpDown"
        Me.picMoveUpDown.Size = New System.Drawing.Size(55, 36)
        Me.picMoveUpDown.TabIndex = 126
        Me.picMoveUpDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMoveUpDown, "Move Track Up")
        '
        'picMoveDownUp
        '
        Me.picMoveDownUp.BackgroundImage = CType(resources.GetObject("picMoveDownUp.BackgroundImage"), System.Drawing.Image)
        Me.picMoveDownUp.Location = New System.Drawing.Point(1164, 574)
        Me.picMoveDownUp.Name = "picMoveDownUp"
        Me.picMoveDownUp.Size = New System.Drawing.Size(55, 36)
        Me.picMoveDownUp.TabIndex = 127
        Me.picMoveDownUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMoveDownUp, "Move Track Down")
        '
        'picMinimiseAll
        '
        Me.picMinimiseAll.Image = CType(resources.GetObject("picMinimiseAll.Image"), System.Drawing.Image)
        Me.picMinimiseAll.Location = New System.Drawing.Point(867, 753)
        Me.picMinimiseAll.Name = "picMinimiseAll"
        Me.picMinimiseAll.Size = New System.Drawing.Size(60, 51)
        Me.picMinimiseAll.TabIndex = 128
        Me.picMinimiseAll.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMinimiseAll, "Minimise Mediabox")
        '
        'picClose
        '
        Me.picClose.Image = CType(resources.GetObject("picClose.Image"), System.Drawing.Image)
        Me.picClose.Location = New System.Drawing.Point(928, 753)
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(55, 51)
        Me.picClose.TabIndex = 129
        Me.picClose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picClose, "Close Mediabox")
        '
        'picSettings
        '
        Me.picSettings.Image = CType(resources.GetObject("picSettings.Image"), System.Drawing.Image)
        Me.picSettings.Location = New System.Drawing.Point(809, 753)
        Me.picSettings.Name = "picSettings"
        Me.picSettings.Size = New System.Drawing.Size(58, 51)
        Me.picSettings.TabIndex = 130
        Me.picSettings.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSettings, "Settings")
        '
        'picSavePlaylistUp
        '
        Me.picSavePlaylistUp.BackgroundImage = CType(resources.GetObject("picSavePlaylistUp.BackgroundImage"), System.Drawing.Image)
        Me.picSavePlaylistUp.Location = New System.Drawing.Point(1164, 336)
        Me.picSavePlaylistUp.Name = "picSavePlaylistUp"
        Me.picSavePlaylistUp.Size = New System.Drawing.Size(55, 36)
        Me.picSavePlaylistUp.TabIndex = 133
        Me.picSavePlaylistUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSavePlaylistUp, "Save Playlist")
        '
        'picLoadPlaylistUp
        '
        Me.picLoadPlaylistUp.BackgroundImage = CType(resources.GetObject("picLoadPlaylistUp.BackgroundImage"), System.Drawing.Image)
        Me.picLoadPlaylistUp.Location = New System.Drawing.Point(1164, 296)
        Me.picLoadPlaylistUp.Name = "picLoadPlaylistUp"
        Me.picLoadPlaylistUp.Size = New System.Drawing.Size(55, 36)
        Me.picLoadPlaylistUp.TabIndex = 134
        Me.picLoadPlaylistUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picLoadPlaylistUp, "Load Playlist")
        '
        'picCloseDown
        '
        Me.picCloseDown.Image = CType(resources.GetObject("picCloseDown.Image"), System.Drawing.Image)
        Me.picCloseDown.Location = New System.Drawing.Point(928, 753)
        Me.picCloseDown.Name = "picCloseDown"
        Me.picCloseDown.Size = New System.Drawing.Size(55, 51)
        Me.picCloseDown.TabIndex = 135
        Me.picCloseDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCloseDown, "Close Mediabox")
        '
        'picMinimiseAllDown
        '
        Me.picMinimiseAllDown.Image = CType(resources.GetObject("picMinimiseAllDown.Image"), System.Drawing.Image)
        Me.picMinimiseAllDown.Location = New System.Drawing.Point(867, 753)
        Me.picMinimiseAllDown.Name = "picMinimiseAllDown"
        Me.picMinimiseAllDown.Size = New System.Drawing.Size(60, 51)
        Me.picMinimiseAllDown.TabIndex = 136
        Me.picMinimiseAllDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMinimiseAllDown, "Minimise Mediabox")
        '
        'picSettingsDown
        '
        Me.picSettingsDown.Image = CType(resources.GetObject("picSettingsDown.Image"), System.Drawing.Image)
        Me.picSettingsDown.Location = New System.Drawing.Point(809, 753)
        Me.picSettingsDown.Name = "picSettingsDown"
        Me.picSettingsDown.Size = New System.Drawing.Size(58, 51)
        Me.picSettingsDown.TabIndex = 137
        Me.picSettingsDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSettingsDown, "Settings")
        '
        'picRemoveAllDown
        '
        Me.picRemoveAllDown.BackgroundImage = CType(resources.GetObject("picRemoveAllDown.BackgroundImage"), System.Drawing.Image)
        Me.picRemoveAllDown.Location = New System.Drawing.Point(1164, 416)
        Me.picRemoveAllDown.Name = "picRemoveAllDown"
        Me.picRemoveAllDown.Size = New System.Drawing.Size(55, 36)
        Me.picRemoveAllDown.TabIndex = 140
        Me.picRemoveAllDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRemoveAllDown, "Remove All")
        '
        'picRemoveSelectedDown
        '
        Me.picRemoveSelectedDown.BackgroundImage = CType(resources.GetObject("picRemoveSelectedDown.BackgroundImage"), System.Drawing.Image)
        Me.picRemoveSelectedDown.Location = New System.Drawing.Point(1164, 376)
        Me.picRemoveSelectedDown.Name = "picRemoveSelectedDown"
        Me.picRemoveSelectedDown.Size = New System.Drawing.Size(55, 36)
        Me.picRemoveSelectedDown.TabIndex = 141
        Me.picRemoveSelectedDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRemoveSelectedDown, "Remove Selected Track")
        '
        'picLoadPlaylistDown
        '
        Me.picLoadPlaylistDown.BackgroundImage = CType(resources.GetObject("picLoadPlaylistDown.BackgroundImage"), System.Drawing.Image)
        Me.picLoadPlaylistDown.Location = New System.Drawing.Point(1164, 296)
        Me.picLoadPlaylistDown.Name = "picLoadPlaylistDown"
        Me.picLoadPlaylistDown.Size = New System.Drawing.Size(55, 36)
        Me.picLoadPlaylistDown.TabIndex = 142
        Me.picLoadPlaylistDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picLoadPlaylistDown, "Load Playlist")
        '
        'picSavePlaylistDown
        '
        Me.picSavePlaylistDown.BackgroundImage = CType(resources.GetObject("picSavePlaylistDown.BackgroundImage"), System.Drawing.Image)
        Me.picSavePlaylistDown.Location = New System.Drawing.Point(1164, 336)
        Me.picSavePlaylistDown.Name = "picSavePlaylistDown"
        Me.picSavePlaylistDown.Size = New System.Drawing.Size(55, 36)
        Me.picSavePlaylistDown.TabIndex = 143
        Me.picSavePlaylistDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSavePlaylistDown, "Save Playlist")
        '
        'picMaximiseDown
        '
        Me.picMaximiseDown.Image = CType(resources.GetObject("picMaximiseDown.Image"), System.Drawing.Image)
        Me.picMaximiseDown.Location = New System.Drawing.Point(1153, 287)
        Me.picMaximiseDown.Name = "picMaximiseDown"
        Me.picMaximiseDown.Size = New System.Drawing.Size(29, 29)
        Me.picMaximiseDown.TabIndex = 144
        Me.picMaximiseDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMaximiseDown, "Maximise")
        '
        'picMinimiseDown
        '
        Me.picMinimiseDown.Image = CType(resources.GetObject("picMinimiseDown.Image"), System.Drawing.Image)
        Me.picMinimiseDown.Location = New System.Drawing.Point(1115, 287)
        Me.picMinimiseDown.Name = "picMinimiseDown"
        Me.picMinimiseDown.Size = New System.Drawing.Size(29, 29)
        Me.picMinimiseDown.TabIndex = 145
        Me.picMinimiseDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMinimiseDown, "Minimise")
        '
        'picAbout
        '
        Me.picAbout.Image = CType(resources.GetObject("picAbout.Image"), System.Drawing.Image)
        Me.picAbout.Location = New System.Drawing.Point(750, 753)
        Me.picAbout.Name = "picAbout"
        Me.picAbout.Size = New System.Drawing.Size(59, 51)
        Me.picAbout.TabIndex = 180
        Me.picAbout.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picAbout, "About Mediabox")
        '
        'picAboutDown
        '
        Me.picAboutDown.Image = CType(resources.GetObject("picAboutDown.Image"), System.Drawing.Image)
        Me.picAboutDown.Location = New System.Drawing.Point(750, 753)
        Me.picAboutDown.Name = "picAboutDown"
        Me.picAboutDown.Size = New System.Drawing.Size(59, 51)
        Me.picAboutDown.TabIndex = 181
        Me.picAboutDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picAboutDown, "Settings")
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(1073, 491)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 31)
        Me.PictureBox1.TabIndex = 123
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Shuffle On")
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(1073, 419)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 31)
        Me.PictureBox3.TabIndex = 83
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "Remove Selected Track")
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(1073, 459)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(29, 31)
        Me.PictureBox4.TabIndex = 74
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Remove All")
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(1073, 379)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox5.TabIndex = 133
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Save Playlist")
        '
        'picRepeatOffUp
        '
        Me.picRepeatOffUp.BackgroundImage = CType(resources.GetObject("picRepeatOffUp.BackgroundImage"), System.Drawing.Image)
        Me.picRepeatOffUp.Location = New System.Drawing.Point(1164, 456)
        Me.picRepeatOffUp.Name = "picRepeatOffUp"
        Me.picRepeatOffUp.Size = New System.Drawing.Size(55, 36)
        Me.picRepeatOffUp.TabIndex = 242
        Me.picRepeatOffUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRepeatOffUp, "Turn Repeat On")
        '
        'picMinimodeDown
        '
        Me.picMinimodeDown.Image = CType(resources.GetObject("picMinimodeDown.Image"), System.Drawing.Image)
        Me.picMinimodeDown.Location = New System.Drawing.Point(698, 753)
        Me.picMinimodeDown.Name = "picMinimodeDown"
        Me.picMinimodeDown.Size = New System.Drawing.Size(53, 51)
        Me.picMinimodeDown.TabIndex = 249
        Me.picMinimodeDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMinimodeDown, "About Mediabox")
        '
        'picMinimodeUp
        '
        Me.picMinimodeUp.Image = CType(resources.GetObject("picMinimodeUp.Image"), System.Drawing.Image)
        Me.picMinimodeUp.Location = New System.Drawing.Point(698, 753)
        Me.picMinimodeUp.Name = "picMinimodeUp"
        Me.picMinimodeUp.Size = New System.Drawing.Size(53, 51)
        Me.picMinimodeUp.TabIndex = 250
        Me.picMinimodeUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMinimodeUp, "Switch To Mini Mode")
        '
        'picCloseMini
        '
        Me.picCloseMini.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picCloseMini.BackgroundImage = CType(resources.GetObject("picCloseMini.BackgroundImage"), System.Drawing.Image)
        Me.picCloseMini.Image = CType(resources.GetObject("picCloseMini.Image"), System.Drawing.Image)
        Me.picCloseMini.Location = New System.Drawing.Point(369, 3)
        Me.picCloseMini.Name = "picCloseMini"
        Me.picCloseMini.Size = New System.Drawing.Size(16, 16)
        Me.picCloseMini.TabIndex = 18
        Me.picCloseMini.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picCloseMini, "Close Mediabox")
        '
        'picSwitchBack
        '
        Me.picSwitchBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picSwitchBack.BackgroundImage = CType(resources.GetObject("picSwitchBack.BackgroundImage"), System.Drawing.Image)
        Me.picSwitchBack.Image = CType(resources.GetObject("picSwitchBack.Image"), System.Drawing.Image)
        Me.picSwitchBack.Location = New System.Drawing.Point(369, 22)
        Me.picSwitchBack.Name = "picSwitchBack"
        Me.picSwitchBack.Size = New System.Drawing.Size(16, 13)
        Me.picSwitchBack.TabIndex = 17
        Me.picSwitchBack.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSwitchBack, "Switch To Full Mode")
        '
        'picPlaylistUp
        '
        Me.picPlaylistUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPlaylistUp.BackgroundImage = CType(resources.GetObject("picPlaylistUp.BackgroundImage"), System.Drawing.Image)
        Me.picPlaylistUp.Image = CType(resources.GetObject("picPlaylistUp.Image"), System.Drawing.Image)
        Me.picPlaylistUp.Location = New System.Drawing.Point(244, 26)
        Me.picPlaylistUp.Name = "picPlaylistUp"
        Me.picPlaylistUp.Size = New System.Drawing.Size(14, 7)
        Me.picPlaylistUp.TabIndex = 12
        Me.picPlaylistUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picPlaylistUp, "Open Playlist")
        '
        'picRepeatOffDown
        '
        Me.picRepeatOffDown.BackgroundImage = CType(resources.GetObject("picRepeatOffDown.BackgroundImage"), System.Drawing.Image)
        Me.picRepeatOffDown.Location = New System.Drawing.Point(1164, 456)
        Me.picRepeatOffDown.Name = "picRepeatOffDown"
        Me.picRepeatOffDown.Size = New System.Drawing.Size(55, 36)
        Me.picRepeatOffDown.TabIndex = 255
        Me.picRepeatOffDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRepeatOffDown, "Turn Repeat On")
        '
        'picRepeatOnUp
        '
        Me.picRepeatOnUp.BackgroundImage = CType(resources.GetObject("picRepeatOnUp.BackgroundImage"), System.Drawing.Image)
        Me.picRepeatOnUp.Location = New System.Drawing.Point(1164, 456)
        Me.picRepeatOnUp.Name = "picRepeatOnUp"
        Me.picRepeatOnUp.Size = New System.Drawing.Size(55, 36)
        Me.picRepeatOnUp.TabIndex = 256
        Me.picRepeatOnUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRepeatOnUp, "Turn Repeat Off")
        '
        'picRepeatOnDown
        '
        Me.picRepeatOnDown.BackgroundImage = CType(resources.GetObject("picRepeatOnDown.BackgroundImage"), System.Drawing.Image)
        Me.picRepeatOnDown.Location = New System.Drawing.Point(1164, 456)
        Me.picRepeatOnDown.Name = "picRepeatOnDown"
        Me.picRepeatOnDown.Size = New System.Drawing.Size(55, 36)
        Me.picRepeatOnDown.TabIndex = 257
        Me.picRepeatOnDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRepeatOnDown, "Turn Repeat Off")
        '
        'picRandomOffUp
        '
        Me.picRandomOffUp.BackgroundImage = CType(resources.GetObject("picRandomOffUp.BackgroundImage"), System.Drawing.Image)
        Me.picRandomOffUp.Location = New System.Drawing.Point(1164, 496)
        Me.picRandomOffUp.Name = "picRandomOffUp"
        Me.picRandomOffUp.Size = New System.Drawing.Size(55, 36)
        Me.picRandomOffUp.TabIndex = 258
        Me.picRandomOffUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRandomOffUp, "Turn Random On")
        '
        'picRandomOffDown
        '
        Me.picRandomOffDown.BackgroundImage = CType(resources.GetObject("picRandomOffDown.BackgroundImage"), System.Drawing.Image)
        Me.picRandomOffDown.Location = New System.Drawing.Point(1164, 496)
        Me.picRandomOffDown.Name = "picRandomOffDown"
        Me.picRandomOffDown.Size = New System.Drawing.Size(55, 36)
        Me.picRandomOffDown.TabIndex = 259
        Me.picRandomOffDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRandomOffDown, "Turn Random On")
        '
        'picRandomOnDown
        '
        Me.picRandomOnDown.BackgroundImage = CType(resources.GetObject("picRandomOnDown.BackgroundImage"), System.Drawing.Image)
        Me.picRandomOnDown.Location = New System.Drawing.Point(1164, 496)
        Me.picRandomOnDown.Name = "picRandomOnDown"
        Me.picRandomOnDown.Size = New System.Drawing.Size(55, 36)
        Me.picRandomOnDown.TabIndex = 260
        Me.picRandomOnDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRandomOnDown, "Turn Random Off")
        '
        'picRandomOnUp
        '
        Me.picRandomOnUp.BackgroundImage = CType(resources.GetObject("picRandomOnUp.BackgroundImage"), System.Drawing.Image)
        Me.picRandomOnUp.Location = New System.Drawing.Point(1164, 496)
        Me.picRandomOnUp.Name = "picRandomOnUp"
        Me.picRandomOnUp.Size = New System.Drawing.Size(55, 36)
        Me.picRandomOnUp.TabIndex = 261
        Me.picRandomOnUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRandomOnUp, "Turn Random Off")
        '
        'picMoveUpUp
        '
        Me.picMoveUpUp.BackgroundImage = CType(resources.GetObject("picMoveUpUp.BackgroundImage"), System.Drawing.Image)
        Me.picMoveUpUp.Location = New System.Drawing.Point(1164, 535)
        Me.picMoveUpUp.Name = "picMoveUpUp"
        Me.picMoveUpUp.Size = New System.Drawing.Size(55, 36)
        Me.picMoveUpUp.TabIndex = 262
        Me.picMoveUpUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMoveUpUp, "Move Track Up")
        '
        'picMoveDownDown
        '
        Me.picMoveDownDown.BackgroundImage = CType(resources.GetObject("picMoveDownDown.BackgroundImage"), System.Drawing.Image)
        Me.picMoveDownDown.Location = New System.Drawing.Point(1164, 574)
        Me.picMoveDownDown.Name = "picMoveDownDown"
        Me.picMoveDownDown.Size = New System.Drawing.Size(55, 36)
        Me.picMoveDownDown.TabIndex = 263
        Me.picMoveDownDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picMoveDownDown, "Move Track Down")
        '
        'picVideoOffDown
        '
        Me.picVideoOffDown.BackgroundImage = CType(resources.GetObject("picVideoOffDown.BackgroundImage"), System.Drawing.Image)
        Me.picVideoOffDown.Location = New System.Drawing.Point(979, 267)
        Me.picVideoOffDown.Name = "picVideoOffDown"
        Me.picVideoOffDown.Size = New System.Drawing.Size(95, 26)
        Me.picVideoOffDown.TabIndex = 266
        Me.picVideoOffDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picVideoOffDown, "Turn On Video Mode")
        '
        'picVideoOnUp
        '
        Me.picVideoOnUp.BackgroundImage = CType(resources.GetObject("picVideoOnUp.BackgroundImage"), System.Drawing.Image)
        Me.picVideoOnUp.Location = New System.Drawing.Point(979, 267)
        Me.picVideoOnUp.Name = "picVideoOnUp"
        Me.picVideoOnUp.Size = New System.Drawing.Size(95, 26)
        Me.picVideoOnUp.TabIndex = 267
        Me.picVideoOnUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picVideoOnUp, "Turn Off Video Mode")
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(657, 299)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(502, 15)
        Me.PictureBox7.TabIndex = 264
        Me.PictureBox7.TabStop = False
        '
        'picProgressPeek
        '
        Me.picProgressPeek.BackgroundImage = CType(resources.GetObject("picProgressPeek.BackgroundImage"), System.Drawing.Image)
        Me.picProgressPeek.Location = New System.Drawing.Point(70, 8)
        Me.picProgressPeek.Name = "picProgressPeek"
        Me.picProgressPeek.Size = New System.Drawing.Size(489, 10)
        Me.picProgressPeek.TabIndex = 289
        Me.picProgressPeek.TabStop = False
        '
        'picProgress
        '
        Me.picProgress.BackgroundImage = CType(resources.GetObject("picProgress.BackgroundImage"), System.Drawing.Image)
        Me.picProgress.Location = New System.Drawing.Point(70, 8)
        Me.picProgress.Name = "picProgress"
        Me.picProgress.Size = New System.Drawing.Size(489, 10)
        Me.picProgress.TabIndex = 303
        Me.picProgress.TabStop = False
        '
        'picVideoOffUp
        '
        Me.picVideoOffUp.BackgroundImage = CType(resources.GetObject("picVideoOffUp.BackgroundImage"), System.Drawing.Image)
        Me.picVideoOffUp.Location = New System.Drawing.Point(979, 267)
        Me.picVideoOffUp.Name = "picVideoOffUp"
        Me.picVideoOffUp.Size = New System.Drawing.Size(95, 26)
        Me.picVideoOffUp.TabIndex = 265
        Me.picVideoOffUp.TabStop = False
        '
        'picNormalPrevDisabled
        '
        Me.picNormalPrevDisabled.BackgroundImage = CType(resources.GetObject("picNormalPrevDisabled.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPrevDisabled.Location = New System.Drawing.Point(193, 64)
        Me.picNormalPrevDisabled.Name = "picNormalPrevDisabled"
        Me.picNormalPrevDisabled.Size = New System.Drawing.Size(34, 25)
        Me.picNormalPrevDisabled.TabIndex = 290
        Me.picNormalPrevDisabled.TabStop = False
        '
        'picNormalPrevDown
        '
        Me.picNormalPrevDown.BackgroundImage = CType(resources.GetObject("picNormalPrevDown.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPrevDown.Location = New System.Drawing.Point(193, 64)
        Me.picNormalPrevDown.Name = "picNormalPrevDown"
        Me.picNormalPrevDown.Size = New System.Drawing.Size(34, 25)
        Me.picNormalPrevDown.TabIndex = 291
        Me.picNormalPrevDown.TabStop = False
        '
        'picNormalPrevUp
        '
        Me.picNormalPrevUp.BackgroundImage = CType(resources.GetObject("picNormalPrevUp.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPrevUp.Location = New System.Drawing.Point(193, 64)
        Me.picNormalPrevUp.Name = "picNormalPrevUp"
        Me.picNormalPrevUp.Size = New System.Drawing.Size(34, 25)
        Me.picNormalPrevUp.TabIndex = 292
        Me.picNormalPrevUp.TabStop = False
        '
        'picNormalPlayUp
        '
        Me.picNormalPlayUp.BackgroundImage = CType(resources.GetObject("picNormalPlayUp.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPlayUp.Location = New System.Drawing.Point(243, 63)
        Me.picNormalPlayUp.Name = "picNormalPlayUp"
        Me.picNormalPlayUp.Size = New System.Drawing.Size(40, 27)
        Me.picNormalPlayUp.TabIndex = 293
        Me.picNormalPlayUp.TabStop = False
        '
        'picNormalPlayDown
        '
        Me.picNormalPlayDown.BackgroundImage = CType(resources.GetObject("picNormalPlayDown.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPlayDown.Location = New System.Drawing.Point(243, 63)
        Me.picNormalPlayDown.Name = "picNormalPlayDown"
        Me.picNormalPlayDown.Size = New System.Drawing.Size(40, 27)
        Me.picNormalPlayDown.TabIndex = 294
        Me.picNormalPlayDown.TabStop = False
        '
        'picNormalPauseUp
        '
        Me.picNormalPauseUp.BackgroundImage = CType(resources.GetObject("picNormalPauseUp.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPauseUp.Location = New System.Drawing.Point(243, 63)
        Me.picNormalPauseUp.Name = "picNormalPauseUp"
        Me.picNormalPauseUp.Size = New System.Drawing.Size(40, 27)
        Me.picNormalPauseUp.TabIndex = 295
        Me.picNormalPauseUp.TabStop = False
        '
        'picNormalPauseDown
        '
        Me.picNormalPauseDown.BackgroundImage = CType(resources.GetObject("picNormalPauseDown.BackgroundImage"), System.Drawing.Image)
        Me.picNormalPauseDown.Location = New System.Drawing.Point(243, 63)
        Me.picNormalPauseDown.Name = "picNormalPauseDown"
        Me.picNormalPauseDown.Size = New System.Drawing.Size(40, 27)
        Me.picNormalPauseDown.TabIndex = 296
        Me.picNormalPauseDown.TabStop = False
        '
        'picNormalStopUp
        '
        Me.picNormalStopUp.BackgroundImage = CType(resources.GetObject("picNormalStopUp.BackgroundImage"), System.Drawing.Image)
        Me.picNormalStopUp.Location = New System.Drawing.Point(300, 63)
        Me.picNormalStopUp.Name = "picNormalStopUp"
        Me.picNormalStopUp.Size = New System.Drawing.Size(39, 28)
        Me.picNormalStopUp.TabIndex = 297
        Me.picNormalStopUp.TabStop = False
        '
        'picNormalStopDown
        '
        Me.picNormalStopDown.BackgroundImage = CType(resources.GetObject("picNormalStopDown.BackgroundImage"), System.Drawing.Image)
        Me.picNormalStopDown.Location = New System.Drawing.Point(300, 63)
        Me.picNormalStopDown.Name = "picNormalStopDown"
        Me.picNormalStopDown.Size = New System.Drawing.Size(39, 28)
        Me.picNormalStopDown.TabIndex = 298
        Me.picNormalStopDown.TabStop = False
        '
        'picNormalNextDisabled
        '
        Me.picNormalNextDisabled.BackgroundImage = CType(resources.GetObject("picNormalNextDisabled.BackgroundImage"), System.Drawing.Image)
        Me.picNormalNextDisabled.Location = New System.Drawing.Point(355, 63)
        Me.picNormalNextDisabled.Name = "picNormalNextDisabled"
        Me.picNormalNextDisabled.Size = New System.Drawing.Size(33, 26)
        Me.picNormalNextDisabled.TabIndex = 299
        Me.picNormalNextDisabled.TabStop = False
        '
        'picNormalNextDown
        '
        Me.picNormalNextDown.BackgroundImage = CType(resources.GetObject("picNormalNextDown.BackgroundImage"), System.Drawing.Image)
        Me.picNormalNextDown.Location = New System.Drawing.Point(355, 63)
        Me.picNormalNextDown.Name = "picNormalNextDown"
        Me.picNormalNextDown.Size = New System.Drawing.Size(33, 26)
        Me.picNormalNextDown.TabIndex = 300
        Me.picNormalNextDown.TabStop = False
        '
        'picNormalNextUp
        '
        Me.picNormalNextUp.BackgroundImage = CType(resources.GetObject("picNormalNextUp.BackgroundImage"), System.Drawing.Image)
        Me.picNormalNextUp.Location = New System.Drawing.Point(355, 63)
        Me.picNormalNextUp.Name = "picNormalNextUp"
        Me.picNormalNextUp.Size = New System.Drawing.Size(33, 26)
        Me.picNormalNextUp.TabIndex = 302
        Me.picNormalNextUp.TabStop = False
        '
        'sfdPlaylist
        '
        Me.sfdPlaylist.FileName = "playlist"
        Me.sfdPlaylist.InitialDirectory = "c:\mp3\playlist"
        '
        'picQuickSearch
        '
        Me.picQuickSearch.Image = CType(resources.GetObject("picQuickSearch.Image"), System.Drawing.Image)
        Me.picQuickSearch.Location = New System.Drawing.Point(132, 742)
        Me.picQuickSearch.Name = "picQuickSearch"
        Me.picQuickSearch.Size = New System.Drawing.Size(197, 36)
        Me.picQuickSearch.TabIndex = 174
        Me.picQuickSearch.TabStop = False
        '
        'picQuickSearchDown
        '
        Me.picQuickSearchDown.Image = CType(resources.GetObject("picQuickSearchDown.Image"), System.Drawing.Image)
        Me.picQuickSearchDown.Location = New System.Drawing.Point(132, 742)
        Me.picQuickSearchDown.Name = "picQuickSearchDown"
        Me.picQuickSearchDown.Size = New System.Drawing.Size(197, 36)
        Me.picQuickSearchDown.TabIndex = 175
        Me.picQuickSearchDown.TabStop = False
        '
        'imgListAlbumCover
        '
        Me.imgListAlbumCover.ImageStream = CType(resources.GetObject("imgListAlbumCover.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListAlbumCover.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListAlbumCover.Images.SetKeyName(0, "")
        '
        'imgListLoading
        '
        Me.imgListLoading.ImageStream = CType(resources.GetObject("imgListLoading.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListLoading.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListLoading.Images.SetKeyName(0, "")
        Me.imgListLoading.Images.SetKeyName(1, "")
        Me.imgListLoading.Images.SetKeyName(2, "")
        Me.imgListLoading.Images.SetKeyName(3, "")
        '
        'picZ
        '
        Me.picZ.Image = CType(resources.GetObject("picZ.Image"), System.Drawing.Image)
        Me.picZ.Location = New System.Drawing.Point(21, 763)
        Me.picZ.Name = "picZ"
        Me.picZ.Size = New System.Drawing.Size(39, 37)
        Me.picZ.TabIndex = 208
        Me.picZ.TabStop = False
        '
        'picY
        '
        Me.picY.Image = CType(resources.GetObject("picY.Image"), System.Drawing.Image)
        Me.picY.Location = New System.Drawing.Point(21, 734)
        Me.picY.Name = "picY"
        Me.picY.Size = New System.Drawing.Size(39, 29)
        Me.picY.TabIndex = 207
        Me.picY.TabStop = False
        '
        'picX
        '
        Me.picX.Image = CType(resources.GetObject("picX.Image"), System.Drawing.Image)
        Me.picX.Location = New System.Drawing.Point(21, 705)
        Me.picX.Name = "picX"
        Me.picX.Size = New System.Drawing.Size(39, 29)
        Me.picX.TabIndex = 206
        Me.picX.TabStop = False
        '
        'picW
        '
        Me.picW.Image = CType(resources.GetObject("picW.Image"), System.Drawing.Image)
        Me.picW.Location = New System.Drawing.Point(21, 677)
        Me.picW.Name = "picW"
        Me.picW.Size = New System.Drawing.Size(39, 28)
        Me.picW.TabIndex = 205
        Me.picW.TabStop = False
        '
        'picV
        '
        Me.picV.Image = CType(resources.GetObject("picV.Image"), System.Drawing.Image)
        Me.picV.Location = New System.Drawing.Point(21, 648)
        Me.picV.Name = "picV"
        Me.picV.Size = New System.Drawing.Size(39, 29)
        Me.picV.TabIndex = 204
        Me.picV.TabStop = False
        '
        'picU
        '
        Me.picU.Image = CType(resources.GetObject("picU.Image"), System.Drawing.Image)
        Me.picU.Location = New System.Drawing.Point(21, 620)
        Me.picU.Name = "picU"
        Me.picU.Size = New System.Drawing.Size(39, 28)
        Me.picU.TabIndex = 203
        Me.picU.TabStop = False
        '
        'picT
        '
        Me.picT.Image = CType(resources.GetObject("picT.Image"), System.Drawing.Image)
        Me.picT.Location = New System.Drawing.Point(21, 592)
        Me.picT.Name = "picT"
        Me.picT.Size = New System.Drawing.Size(39, 28)
        Me.picT.TabIndex = 202
        Me.picT.TabStop = False
        '
        'picS
        '
        Me.picS.Image = CType(resources.GetObject("picS.Image"), System.Drawing.Image)
        Me.picS.Location = New System.Drawing.Point(21, 564)
        Me.picS.Name = "picS"
        Me.picS.Size = New System.Drawing.Size(39, 28)
        Me.picS.TabIndex = 201
        Me.picS.TabStop = False
        '
        'picR
        '
        Me.picR.Image = CType(resources.GetObject("picR.Image"), System.Drawing.Image)
        Me.picR.Location = New System.Drawing.Point(21, 535)
        Me.picR.Name = "picR"
        Me.picR.Size = New System.Drawing.Size(39, 29)
        Me.picR.TabIndex = 200
        Me.picR.TabStop = False
        '
        'picQ
        '
        Me.picQ.Image = CType(resources.GetObject("picQ.Image"), System.Drawing.Image)
        Me.picQ.Location = New System.Drawing.Point(21, 507)
        Me.picQ.Name = "picQ"
        Me.picQ.Size = New System.Drawing.Size(39, 28)
        Me.picQ.TabIndex = 199
        Me.picQ.TabStop = False
        '
        'picP
        '
        Me.picP.Image = CType(resources.GetObject("picP.Image"), System.Drawing.Image)
        Me.picP.Location = New System.Drawing.Point(21, 479)
        Me.picP.Name = "picP"
        Me.picP.Size = New System.Drawing.Size(39, 28)
        Me.picP.TabIndex = 198
        Me.picP.TabStop = False
        '
        'picO
        '
        Me.picO.Image = CType(resources.GetObject("picO.Image"), System.Drawing.Image)
        Me.picO.Location = New System.Drawing.Point(21, 450)
        Me.picO.Name = "picO"
        Me.picO.Size = New System.Drawing.Size(39, 29)
        Me.picO.TabIndex = 197
        Me.picO.TabStop = False
        '
        'picN
        '
        Me.picN.Image = CType(resources.GetObject("picN.Image"), System.Drawing.Image)
        Me.picN.Location = New System.Drawing.Point(21, 422)
        Me.picN.Name = "picN"
        Me.picN.Size = New System.Drawing.Size(39, 28)
        Me.picN.TabIndex = 196
        Me.picN.TabStop = False
        '
        'picM
        '
        Me.picM.Image = CType(resources.GetObject("picM.Image"), System.Drawing.Image)
        Me.picM.Location = New System.Drawing.Point(21, 395)
        Me.picM.Name = "picM"
        Me.picM.Size = New System.Drawing.Size(39, 27)
        Me.picM.TabIndex = 195
        Me.picM.TabStop = False
        '
        'picL
        '
        Me.picL.Image = CType(resources.GetObject("picL.Image"), System.Drawing.Image)
        Me.picL.Location = New System.Drawing.Point(21, 367)
        Me.picL.Name = "picL"
        Me.picL.Size = New System.Drawing.Size(39, 28)
        Me.picL.TabIndex = 194
        Me.picL.TabStop = False
        '
        'picK
        '
        Me.picK.Image = CType(resources.GetObject("picK.Image"), System.Drawing.Image)
        Me.picK.Location = New System.Drawing.Point(21, 338)
        Me.picK.Name = "picK"
        Me.picK.Size = New System.Drawing.Size(39, 29)
        Me.picK.TabIndex = 193
        Me.picK.TabStop = False
        '
        'picJ
        '
        Me.picJ.Image = CType(resources.GetObject("picJ.Image"), System.Drawing.Image)
        Me.picJ.Location = New System.Drawing.Point(21, 310)
        Me.picJ.Name = "picJ"
        Me.picJ.Size = New System.Drawing.Size(39, 28)
        Me.picJ.TabIndex = 192
        Me.picJ.TabStop = False
        '
        'picI
        '
        Me.picI.Image = CType(resources.GetObject("picI.Image"), System.Drawing.Image)
        Me.picI.Location = New System.Drawing.Point(21, 282)
        Me.picI.Name = "picI"
        Me.picI.Size = New System.Drawing.Size(39, 28)
        Me.picI.TabIndex = 191
        Me.picI.TabStop = False
        '
        'picH
        '
        Me.picH.Image = CType(resources.GetObject("picH.Image"), System.Drawing.Image)
        Me.picH.Location = New System.Drawing.Point(21, 254)
        Me.picH.Name = "picH"
        Me.picH.Size = New System.Drawing.Size(39, 28)
        Me.picH.TabIndex = 190
        Me.picH.TabStop = False
        '
        'picG
        '
        Me.picG.Image = CType(resources.GetObject("picG.Image"), System.Drawing.Image)
        Me.picG.Location = New System.Drawing.Point(21, 226)
        Me.picG.Name = "picG"
        Me.picG.Size = New System.Drawing.Size(39, 28)
        Me.picG.TabIndex = 189
        Me.picG.TabStop = False
        '
        'picF
        '
        Me.picF.Image = CType(resources.GetObject("picF.Image"), System.Drawing.Image)
        Me.picF.Location = New System.Drawing.Point(21, 198)
        Me.picF.Name = "picF"
        Me.picF.Size = New System.Drawing.Size(39, 28)
        Me.picF.TabIndex = 188
        Me.picF.TabStop = False
        '
        'picE
        '
        Me.picE.Image = CType(resources.GetObject("picE.Image"), System.Drawing.Image)
        Me.picE.Location = New System.Drawing.Point(21, 169)
        Me.picE.Name = "picE"
        Me.picE.Size = New System.Drawing.Size(39, 29)
        Me.picE.TabIndex = 187
        Me.picE.TabStop = False
        '
        'picD
        '
        Me.picD.Image = CType(resources.GetObject("picD.Image"), System.Drawing.Image)
        Me.picD.Location = New System.Drawing.Point(21, 141)
        Me.picD.Name = "picD"
        Me.picD.Size = New System.Drawing.Size(39, 28)
        Me.picD.TabIndex = 186
        Me.picD.TabStop = False
        '
        'picC
        '
        Me.picC.Image = CType(resources.GetObject("picC.Image"), System.Drawing.Image)
        Me.picC.Location = New System.Drawing.Point(21, 112)
        Me.picC.Name = "picC"
        Me.picC.Size = New System.Drawing.Size(39, 29)
        Me.picC.TabIndex = 185
        Me.picC.TabStop = False
        '
        'picB
        '
        Me.picB.Image = CType(resources.GetObject("picB.Image"), System.Drawing.Image)
        Me.picB.Location = New System.Drawing.Point(21, 83)
        Me.picB.Name = "picB"
        Me.picB.Size = New System.Drawing.Size(39, 29)
        Me.picB.TabIndex = 184
        Me.picB.TabStop = False
        '
        'picA
        '
        Me.picA.Image = CType(resources.GetObject("picA.Image"), System.Drawing.Image)
        Me.picA.Location = New System.Drawing.Point(21, 55)
        Me.picA.Name = "picA"
        Me.picA.Size = New System.Drawing.Size(39, 29)
        Me.picA.TabIndex = 183
        Me.picA.TabStop = False
        '
        'picHash
        '
        Me.picHash.Image = CType(resources.GetObject("picHash.Image"), System.Drawing.Image)
        Me.picHash.Location = New System.Drawing.Point(21, 23)
        Me.picHash.Name = "picHash"
        Me.picHash.Size = New System.Drawing.Size(39, 32)
        Me.picHash.TabIndex = 182
        Me.picHash.TabStop = False
        '
        'picZDown
        '
        Me.picZDown.Image = CType(resources.GetObject("picZDown.Image"), System.Drawing.Image)
        Me.picZDown.Location = New System.Drawing.Point(21, 763)
        Me.picZDown.Name = "picZDown"
        Me.picZDown.Size = New System.Drawing.Size(39, 37)
        Me.picZDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picZDown.TabIndex = 209
        Me.picZDown.TabStop = False
        '
        'picHashDown
        '
        Me.picHashDown.Image = CType(resources.GetObject("picHashDown.Image"), System.Drawing.Image)
        Me.picHashDown.Location = New System.Drawing.Point(21, 23)
        Me.picHashDown.Name = "picHashDown"
        Me.picHashDown.Size = New System.Drawing.Size(39, 32)
        Me.picHashDown.TabIndex = 210
        Me.picHashDown.TabStop = False
        '
        'picADown
        '
        Me.picADown.Image = CType(resources.GetObject("picADown.Image"), System.Drawing.Image)
        Me.picADown.Location = New System.Drawing.Point(21, 55)
        Me.picADown.Name = "picADown"
        Me.picADown.Size = New System.Drawing.Size(39, 29)
        Me.picADown.TabIndex = 211
        Me.picADown.TabStop = False
        '
        'picBDown
        '
        Me.picBDown.Image = CType(resources.GetObject("picBDown.Image"), System.Drawing.Image)
        Me.picBDown.Location = New System.Drawing.Point(21, 83)
        Me.picBDown.Name = "picBDown"
        Me.picBDown.Size = New System.Drawing.Size(39, 29)
        Me.picBDown.TabIndex = 212
        Me.picBDown.TabStop = False
        '
        'picCDown
        '
        Me.picCDown.Image = CType(resources.GetObject("picCDown.Image"), System.Drawing.Image)
        Me.picCDown.Location = New System.Drawing.Point(21, 112)
        Me.picCDown.Name = "picCDown"
        Me.picCDown.Size = New System.Drawing.Size(39, 29)
        Me.picCDown.TabIndex = 213
        Me.picCDown.TabStop = False
        '
        'picDDown
        '
        Me.picDDown.Image = CType(resources.GetObject("picDDown.Image"), System.Drawing.Image)
        Me.picDDown.Location = New System.Drawing.Point(21, 141)
        Me.picDDown.Name = "picDDown"
        Me.picDDown.Size = New System.Drawing.Size(39, 28)
        Me.picDDown.TabIndex = 214
        Me.picDDown.TabStop = False
        '
        'picEDown
        '
        Me.picEDown.Image = CType(resources.GetObject("picEDown.Image"), System.Drawing.Image)
        Me.picEDown.Location = New System.Drawing.Point(21, 169)
        Me.picEDown.Name = "picEDown"
        Me.picEDown.Size = New System.Drawing.Size(39, 29)
        Me.picEDown.TabIndex = 215
        Me.picEDown.TabStop = False
        '
        'picFDown
        '
        Me.picFDown.Image = CType(resources.GetObject("picFDown.Image"), System.Drawing.Image)
        Me.picFDown.Location = New System.Drawing.Point(21, 198)
        Me.picFDown.Name = "picFDown"
        Me.picFDown.Size = New System.Drawing.Size(39, 28)
        Me.picFDown.TabIndex = 216
        Me.picFDown.TabStop = False
        '
        'picGDown
        '
        Me.picGDown.Image = CType(resources.GetObject("picGDown.Image"), System.Drawing.Image)
        Me.picGDown.Location = New System.Drawing.Point(21, 226)
        Me.picGDown.Name = "picGDown"
        Me.picGDown.Size = New System.Drawing.Size(39, 28)
        Me.picGDown.TabIndex = 217
        Me.picGDown.TabStop = False
        '
        'picHDown
        '
        Me.picHDown.Image = CType(resources.GetObject("picHDown.Image"), System.Drawing.Image)
        Me.picHDown.Location = New System.Drawing.Point(21, 254)
        Me.picHDown.Name = "picHDown"
        Me.picHDown.Size = New System.Drawing.Size(39, 28)
        Me.picHDown.TabIndex = 218
        Me.picHDown.TabStop = False
        '
        'picIDown
        '
        Me.picIDown.Image = CType(resources.GetObject("picIDown.Image"), System.Drawing.Image)
        Me.picIDown.Location = New System.Drawing.Point(21, 282)
        Me.picIDown.Name = "picIDown"
        Me.picIDown.Size = New System.Drawing.Size(39, 28)
        Me.picIDown.TabIndex = 219
        Me.picIDown.TabStop = False
        '
        'picJDown
        '
        Me.picJDown.Image = CType(resources.GetObject("picJDown.Image"), System.Drawing.Image)
        Me.picJDown.Location = New System.Drawing.Point(21, 310)
        Me.picJDown.Name = "picJDown"
        Me.picJDown.Size = New System.Drawing.Size(39, 28)
        Me.picJDown.TabIndex = 220
        Me.picJDown.TabStop = False
        '
        'picKDown
        '
        Me.picKDown.Image = CType(resources.GetObject("picKDown.Image"), System.Drawing.Image)
        Me.picKDown.Location = New System.Drawing.Point(21, 338)
        Me.picKDown.Name = "picKDown"
        Me.picKDown.Size = New System.Drawing.Size(39, 29)
        Me.picKDown.TabIndex = 221
        Me.picKDown.TabStop = False
        '
        'picLDown
        '
        Me.picLDown.Image = CType(resources.GetObject("picLDown.Image"), System.Drawing.Image)
        Me.picLDown.Location = New System.Drawing.Point(21, 367)
        Me.picLDown.Name = "picLDown"
        Me.picLDown.Size = New System.Drawing.Size(39, 28)
        Me.picLDown.TabIndex = 222
        Me.picLDown.TabStop = False
        '
        'picMDown
        '
        Me.picMDown.Image = CType(resources.GetObject("picMDown.Image"), System.Drawing.Image)
        Me.picMDown.Location = New System.Drawing.Point(21, 395)
        Me.picMDown.Name = "picMDown"
        Me.picMDown.Size = New System.Drawing.Size(39, 27)
        Me.picMDown.TabIndex = 223
        Me.picMDown.TabStop = False
        '
        'picNDown
        '
        Me.picNDown.Image = CType(resources.GetObject("picNDown.Image"), System.Drawing.Image)
        Me.picNDown.Location = New System.Drawing.Point(21, 422)
        Me.picNDown.Name = "picNDown"
        Me.picNDown.Size = New System.Drawing.Size(39, 28)
        Me.picNDown.TabIndex = 224
        Me.picNDown.TabStop = False
        '
        'picODown
        '
        Me.picODown.Image = CType(resources.GetObject("picODown.Image"), System.Drawing.Image)
        Me.picODown.Location = New System.Drawing.Point(21, 450)
        Me.picODown.Name = "picODown"
        Me.picODown.Size = New System.Drawing.Size(39, 29)
        Me.picODown.TabIndex = 225
        Me.picODown.TabStop = False
        '
        'picPDown
        '
        Me.picPDown.Image = CType(resources.GetObject("picPDown.Image"), System.Drawing.Image)
        Me.picPDown.Location = New System.Drawing.Point(21, 479)
        Me.picPDown.Name = "picPDown"
        Me.picPDown.Size = New System.Drawing.Size(39, 28)
        Me.picPDown.TabIndex = 226
        Me.picPDown.TabStop = False
        '
        'picQDown
        '
        Me.picQDown.Image = CType(resources.GetObject("picQDown.Image"), System.Drawing.Image)
        Me.picQDown.Location = New System.Drawing.Point(21, 507)
        Me.picQDown.Name = "picQDown"
        Me.picQDown.Size = New System.Drawing.Size(39, 28)
        Me.picQDown.TabIndex = 227
        Me.picQDown.TabStop = False
        '
        'picRDown
        '
        Me.picRDown.Image = CType(resources.GetObject("picRDown.Image"), System.Drawing.Image)
        Me.picRDown.Location = New System.Drawing.Point(21, 535)
        Me.picRDown.Name = "picRDown"
        Me.picRDown.Size = New System.Drawing.Size(39, 29)
        Me.picRDown.TabIndex = 228
        Me.picRDown.TabStop = False
        '
        'picSDown
        '
        Me.picSDown.Image = CType(resources.GetObject("picSDown.Image"), System.Drawing.Image)
        Me.picSDown.Location = New System.Drawing.Point(21, 564)
        Me.picSDown.Name = "picSDown"
        Me.picSDown.Size = New System.Drawing.Size(39, 28)
        Me.picSDown.TabIndex = 229
        Me.picSDown.TabStop = False
        '
        'picTDown
        '
        Me.picTDown.Image = CType(resources.GetObject("picTDown.Image"), System.Drawing.Image)
        Me.picTDown.Location = New System.Drawing.Point(21, 592)
        Me.picTDown.Name = "picTDown"
        Me.picTDown.Size = New System.Drawing.Size(39, 28)
        Me.picTDown.TabIndex = 230
        Me.picTDown.TabStop = False
        '
        'picUDown
        '
        Me.picUDown.Image = CType(resources.GetObject("picUDown.Image"), System.Drawing.Image)
        Me.picUDown.Location = New System.Drawing.Point(21, 620)
        Me.picUDown.Name = "picUDown"
        Me.picUDown.Size = New System.Drawing.Size(39, 28)
        Me.picUDown.TabIndex = 231
        Me.picUDown.TabStop = False
        '
        'picVDown
        '
        Me.picVDown.Image = CType(resources.GetObject("picVDown.Image"), System.Drawing.Image)
        Me.picVDown.Location = New System.Drawing.Point(21, 648)
        Me.picVDown.Name = "picVDown"
        Me.picVDown.Size = New System.Drawing.Size(39, 29)
        Me.picVDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picVDown.TabIndex = 232
        Me.picVDown.TabStop = False
        '
        'picWDown
        '
        Me.picWDown.Image = CType(resources.GetObject("picWDown.Image"), System.Drawing.Image)
        Me.picWDown.Location = New System.Drawing.Point(21, 677)
        Me.picWDown.Name = "picWDown"
        Me.picWDown.Size = New System.Drawing.Size(39, 28)
        Me.picWDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picWDown.TabIndex = 233
        Me.picWDown.TabStop = False
        '
        'picXDown
        '
        Me.picXDown.Image = CType(resources.GetObject("picXDown.Image"), System.Drawing.Image)
        Me.picXDown.Location = New System.Drawing.Point(21, 705)
        Me.picXDown.Name = "picXDown"
        Me.picXDown.Size = New System.Drawing.Size(39, 29)
        Me.picXDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picXDown.TabIndex = 234
        Me.picXDown.TabStop = False
        '
        'picYDown
        '
        Me.picYDown.Image = CType(resources.GetObject("picYDown.Image"), System.Drawing.Image)
        Me.picYDown.Location = New System.Drawing.Point(21, 734)
        Me.picYDown.Name = "picYDown"
        Me.picYDown.Size = New System.Drawing.Size(39, 29)
        Me.picYDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picYDown.TabIndex = 235
        Me.picYDown.TabStop = False
        '
        'timerTrackTime
        '
        Me.timerTrackTime.Interval = 1000
        '
        'timerTrackInfo
        '
        Me.timerTrackInfo.Interval = 4000
        '
        'ttTrackInfo
        '
        Me.ttTrackInfo.AutomaticDelay = 2000
        Me.ttTrackInfo.AutoPopDelay = 2000
        Me.ttTrackInfo.InitialDelay = 2000
        Me.ttTrackInfo.ReshowDelay = 2000
        '
        'pnlMiniMode
        '
        Me.pnlMiniMode.BackgroundImage = CType(resources.GetObject("pnlMiniMode.BackgroundImage"), System.Drawing.Image)
        Me.pnlMiniMode.Controls.Add(Me.lblTrackTimeMini)
        Me.pnlMiniMode.Controls.Add(Me.lblAlbumName)
        Me.pnlMiniMode.Controls.Add(Me.lblTrackName)
        Me.pnlMiniMode.Controls.Add(Me.picCloseMini)
        Me.pnlMiniMode.Controls.Add(Me.picPlaylistUp)
        Me.pnlMiniMode.Controls.Add(Me.picStopUp)
        Me.pnlMiniMode.Controls.Add(Me.picPlaylistDown)
        Me.pnlMiniMode.Controls.Add(Me.picStopDown)
        Me.pnlMiniMode.Controls.Add(Me.picSwitchBack)
        Me.pnlMiniMode.Controls.Add(Me.picSwitchBackDown)
        Me.pnlMiniMode.Controls.Add(Me.picFooter)
        Me.pnlMiniMode.Controls.Add(Me.picMiniHeader)
        Me.pnlMiniMode.Controls.Add(Me.picPlayUp)
        Me.pnlMiniMode.Controls.Add(Me.picPauseDown)
        Me.pnlMiniMode.Controls.Add(Me.picPlayDown)
        Me.pnlMiniMode.Controls.Add(Me.picPauseUp)
        Me.pnlMiniMode.Controls.Add(Me.picNextUp)
        Me.pnlMiniMode.Controls.Add(Me.picNextDown)
        Me.pnlMiniMode.Controls.Add(Me.picNextDisabled)
        Me.pnlMiniMode.Controls.Add(Me.picPrevUp)
        Me.pnlMiniMode.Controls.Add(Me.picPrevDisabled)
        Me.pnlMiniMode.Controls.Add(Me.picPrevDown)
        Me.pnlMiniMode.Controls.Add(Me.picCloseMiniDown)
        Me.pnlMiniMode.Controls.Add(Me.picVolOff)
        Me.pnlMiniMode.Controls.Add(Me.picVolOn)
        Me.pnlMiniMode.Location = New System.Drawing.Point(189, 39)
        Me.pnlMiniMode.Name = "pnlMiniMode"
        Me.pnlMiniMode.Size = New System.Drawing.Size(MINI_MODE_WIDTH, 73)
        Me.pnlMiniMode.TabIndex = 247
        '
        'lblTrackTimeMini
        '
        Me.lblTrackTimeMini.BackColor = System.Drawing.Color.Transparent
        Me.lblTrackTimeMini.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackTimeMini.ForeColor = System.Drawing.Color.White
        Me.lblTrackTimeMini.Location = New System.Drawing.Point(320, 6)
        Me.lblTrackTimeMini.Name = "lblTrackTimeMini"
        Me.lblTrackTimeMini.Size = New System.Drawing.Size(41, 14)
        Me.lblTrackTimeMini.TabIndex = 258
        Me.lblTrackTimeMini.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picVolOn
        '
        Me.picVolOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picVolOn.BackgroundImage = CType(resources.GetObject("picVolOn.BackgroundImage"), System.Drawing.Image)
        Me.picVolOn.Image = CType(resources.GetObject("picVolOn.Image"), System.Drawing.Image)
        Me.picVolOn.Location = New System.Drawing.Point(197, 26)
        Me.picVolOn.Name = "picVolOn"
        Me.picVolOn.Size = New System.Drawing.Size(37, 8)
        Me.picVolOn.TabIndex = 274
        Me.picVolOn.TabStop = False
        '
        'lblAlbumName
        '
        Me.lblAlbumName.BackColor = System.Drawing.Color.Transparent
        Me.lblAlbumName.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlbumName.ForeColor = System.Drawing.Color.White
        Me.lblAlbumName.Location = New System.Drawing.Point(40, 7)
        Me.lblAlbumName.Name = "lblAlbumName"
        Me.lblAlbumName.Size = New System.Drawing.Size(269, 12)
        Me.lblAlbumName.TabIndex = 259
        Me.lblAlbumName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTrackName
        '
        Me.lblTrackName.BackColor = System.Drawing.Color.Transparent
        Me.lblTrackName.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackName.ForeColor = System.Drawing.Color.White
        Me.lblTrackName.Location = New System.Drawing.Point(40, 24)
        Me.lblTrackName.Name = "lblTrackName"
        Me.lblTrackName.Size = New System.Drawing.Size(145, 12)
        Me.lblTrackName.TabIndex = 257
        Me.lblTrackName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picStopUp
        '
        Me.picStopUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picStopUp.BackgroundImage = CType(resources.GetObject("picStopUp.BackgroundImage"), System.Drawing.Image)
        Me.picStopUp.Image = CType(resources.GetObject("picStopUp.Image"), System.Drawing.Image)
        Me.picStopUp.Location = New System.Drawing.Point(320, 26)
        Me.picStopUp.Name = "picStopUp"
        Me.picStopUp.Size = New System.Drawing.Size(8, 7)
        Me.picStopUp.TabIndex = 10
        Me.picStopUp.TabStop = False
        '
        'picPlaylistDown
        '
        Me.picPlaylistDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPlaylistDown.BackgroundImage = CType(resources.GetObject("picPlaylistDown.BackgroundImage"), System.Drawing.Image)
        Me.picPlaylistDown.Image = CType(resources.GetObject("picPlaylistDown.Image"), System.Drawing.Image)
        Me.picPlaylistDown.Location = New System.Drawing.Point(244, 26)
        Me.picPlaylistDown.Name = "picPlaylistDown"
        Me.picPlaylistDown.Size = New System.Drawing.Size(14, 7)
        Me.picPlaylistDown.TabIndex = 16
        Me.picPlaylistDown.TabStop = False
        '
        'picStopDown
        '
        Me.picStopDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picStopDown.BackgroundImage = CType(resources.GetObject("picStopDown.BackgroundImage"), System.Drawing.Image)
        Me.picStopDown.Image = CType(resources.GetObject("picStopDown.Image"), System.Drawing.Image)
        Me.picStopDown.Location = New System.Drawing.Point(320, 26)
        Me.picStopDown.Name = "picStopDown"
        Me.picStopDown.Size = New System.Drawing.Size(8, 7)
        Me.picStopDown.TabIndex = 5
        Me.picStopDown.TabStop = False
        '
        'picSwitchBackDown
        '
        Me.picSwitchBackDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picSwitchBackDown.BackgroundImage = CType(resources.GetObject("picSwitchBackDown.BackgroundImage"), System.Drawing.Image)
        Me.picSwitchBackDown.Image = CType(resources.GetObject("picSwitchBackDown.Image"), System.Drawing.Image)
        Me.picSwitchBackDown.Location = New System.Drawing.Point(369, 23)
        Me.picSwitchBackDown.Name = "picSwitchBackDown"
        Me.picSwitchBackDown.Size = New System.Drawing.Size(16, 13)
        Me.picSwitchBackDown.TabIndex = 20
        Me.picSwitchBackDown.TabStop = False
        '
        'picFooter
        '
        Me.picFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picFooter.BackgroundImage = CType(resources.GetObject("picFooter.BackgroundImage"), System.Drawing.Image)
        Me.picFooter.Image = CType(resources.GetObject("picFooter.Image"), System.Drawing.Image)
        Me.picFooter.Location = New System.Drawing.Point(0, 54)
        Me.picFooter.Name = "picFooter"
        Me.picFooter.Size = New System.Drawing.Size(MINI_MODE_WIDTH, 16)
        Me.picFooter.TabIndex = 253
        Me.picFooter.TabStop = False
        Me.picFooter.Visible = False
        '
        'picMiniHeader
        '
        Me.picMiniHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.picMiniHeader.BackgroundImage = CType(resources.GetObject("picMiniHeader.BackgroundImage"), System.Drawing.Image)
        Me.picMiniHeader.Image = CType(resources.GetObject("picMiniHeader.Image"), System.Drawing.Image)
        Me.picMiniHeader.Location = New System.Drawing.Point(0, MINI_MODE_HEIGHT)
        Me.picMiniHeader.Name = "picMiniHeader"
        Me.picMiniHeader.Size = New System.Drawing.Size(MINI_MODE_WIDTH, 16)
        Me.picMiniHeader.TabIndex = 252
        Me.picMiniHeader.TabStop = False
        Me.picMiniHeader.Visible = False
        '
        'picPlayUp
        '
        Me.picPlayUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPlayUp.BackgroundImage = CType(resources.GetObject("picPlayUp.BackgroundImage"), System.Drawing.Image)
        Me.picPlayUp.Image = CType(resources.GetObject("picPlayUp.Image"), System.Drawing.Image)
        Me.picPlayUp.Location = New System.Drawing.Point(294, 26)
        Me.picPlayUp.Name = "picPlayUp"
        Me.picPlayUp.Size = New System.Drawing.Size(17, 7)
        Me.picPlayUp.TabIndex = 11
        Me.picPlayUp.TabStop = False
        '
        'picPauseDown
        '
        Me.picPauseDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPauseDown.BackgroundImage = CType(resources.GetObject("picPauseDown.BackgroundImage"), System.Drawing.Image)
        Me.picPauseDown.Image = CType(resources.GetObject("picPauseDown.Image"), System.Drawing.Image)
        Me.picPauseDown.Location = New System.Drawing.Point(293, 26)
        Me.picPauseDown.Name = "picPauseDown"
        Me.picPauseDown.Size = New System.Drawing.Size(19, 7)
        Me.picPauseDown.TabIndex = 3
        Me.picPauseDown.TabStop = False
        '
        'picPlayDown
        '
        Me.picPlayDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPlayDown.BackgroundImage = CType(resources.GetObject("picPlayDown.BackgroundImage"), System.Drawing.Image)
        Me.picPlayDown.Image = CType(resources.GetObject("picPlayDown.Image"), System.Drawing.Image)
        Me.picPlayDown.Location = New System.Drawing.Point(294, 26)
        Me.picPlayDown.Name = "picPlayDown"
        Me.picPlayDown.Size = New System.Drawing.Size(17, 7)
        Me.picPlayDown.TabIndex = 4
        Me.picPlayDown.TabStop = False
        '
        'picPauseUp
        '
        Me.picPauseUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPauseUp.BackgroundImage = CType(resources.GetObject("picPauseUp.BackgroundImage"), System.Drawing.Image)
        Me.picPauseUp.Image = CType(resources.GetObject("picPauseUp.Image"), System.Drawing.Image)
        Me.picPauseUp.Location = New System.Drawing.Point(293, 26)
        Me.picPauseUp.Name = "picPauseUp"
        Me.picPauseUp.Size = New System.Drawing.Size(19, 7)
        Me.picPauseUp.TabIndex = 2
        Me.picPauseUp.TabStop = False
        '
        'picNextUp
        '
        Me.picNextUp.BackColor = System.Drawing.Color.Transparent
        Me.picNextUp.BackgroundImage = CType(resources.GetObject("picNextUp.BackgroundImage"), System.Drawing.Image)
        Me.picNextUp.Image = CType(resources.GetObject("picNextUp.Image"), System.Drawing.Image)
        Me.picNextUp.Location = New System.Drawing.Point(339, 26)
        Me.picNextUp.Name = "picNextUp"
        Me.picNextUp.Size = New System.Drawing.Size(20, 7)
        Me.picNextUp.TabIndex = 8
        Me.picNextUp.TabStop = False
        '
        'picNextDown
        '
        Me.picNextDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNextDown.BackgroundImage = CType(resources.GetObject("picNextDown.BackgroundImage"), System.Drawing.Image)
        Me.picNextDown.Image = CType(resources.GetObject("picNextDown.Image"), System.Drawing.Image)
        Me.picNextDown.Location = New System.Drawing.Point(339, 26)
        Me.picNextDown.Name = "picNextDown"
        Me.picNextDown.Size = New System.Drawing.Size(20, 7)
        Me.picNextDown.TabIndex = 7
        Me.picNextDown.TabStop = False
        '
        'picNextDisabled
        '
        Me.picNextDisabled.BackColor = System.Drawing.Color.Transparent
        Me.picNextDisabled.BackgroundImage = CType(resources.GetObject("picNextDisabled.BackgroundImage"), System.Drawing.Image)
        Me.picNextDisabled.Image = CType(resources.GetObject("picNextDisabled.Image"), System.Drawing.Image)
        Me.picNextDisabled.Location = New System.Drawing.Point(339, 26)
        Me.picNextDisabled.Name = "picNextDisabled"
        Me.picNextDisabled.Size = New System.Drawing.Size(20, 7)
        Me.picNextDisabled.TabIndex = 14
        Me.picNextDisabled.TabStop = False
        '
        'picPrevUp
        '
        Me.picPrevUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPrevUp.BackgroundImage = CType(resources.GetObject("picPrevUp.BackgroundImage"), System.Drawing.Image)
        Me.picPrevUp.Image = CType(resources.GetObject("picPrevUp.Image"), System.Drawing.Image)
        Me.picPrevUp.Location = New System.Drawing.Point(263, 26)
        Me.picPrevUp.Name = "picPrevUp"
        Me.picPrevUp.Size = New System.Drawing.Size(23, 7)
        Me.picPrevUp.TabIndex = 9
        Me.picPrevUp.TabStop = False
        '
        'picPrevDisabled
        '
        Me.picPrevDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPrevDisabled.BackgroundImage = CType(resources.GetObject("picPrevDisabled.BackgroundImage"), System.Drawing.Image)
        Me.picPrevDisabled.Image = CType(resources.GetObject("picPrevDisabled.Image"), System.Drawing.Image)
        Me.picPrevDisabled.Location = New System.Drawing.Point(263, 26)
        Me.picPrevDisabled.Name = "picPrevDisabled"
        Me.picPrevDisabled.Size = New System.Drawing.Size(23, 7)
        Me.picPrevDisabled.TabIndex = 15
        Me.picPrevDisabled.TabStop = False
        '
        'picPrevDown
        '
        Me.picPrevDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picPrevDown.BackgroundImage = CType(resources.GetObject("picPrevDown.BackgroundImage"), System.Drawing.Image)
        Me.picPrevDown.Image = CType(resources.GetObject("picPrevDown.Image"), System.Drawing.Image)
        Me.picPrevDown.Location = New System.Drawing.Point(263, 26)
        Me.picPrevDown.Name = "picPrevDown"
        Me.picPrevDown.Size = New System.Drawing.Size(23, 7)
        Me.picPrevDown.TabIndex = 6
        Me.picPrevDown.TabStop = False
        '
        'picCloseMiniDown
        '
        Me.picCloseMiniDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picCloseMiniDown.BackgroundImage = CType(resources.GetObject("picCloseMiniDown.BackgroundImage"), System.Drawing.Image)
        Me.picCloseMiniDown.Image = CType(resources.GetObject("picCloseMiniDown.Image"), System.Drawing.Image)
        Me.picCloseMiniDown.Location = New System.Drawing.Point(369, 4)
        Me.picCloseMiniDown.Name = "picCloseMiniDown"
        Me.picCloseMiniDown.Size = New System.Drawing.Size(16, 16)
        Me.picCloseMiniDown.TabIndex = 19
        Me.picCloseMiniDown.TabStop = False
        '
        'picVolOff
        '
        Me.picVolOff.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picVolOff.BackgroundImage = CType(resources.GetObject("picVolOff.BackgroundImage"), System.Drawing.Image)
        Me.picVolOff.Image = CType(resources.GetObject("picVolOff.Image"), System.Drawing.Image)
        Me.picVolOff.Location = New System.Drawing.Point(197, 26)
        Me.picVolOff.Name = "picVolOff"
        Me.picVolOff.Size = New System.Drawing.Size(39, 8)
        Me.picVolOff.TabIndex = 278
        Me.picVolOff.TabStop = False
        '
        'timerScroll
        '
        Me.timerScroll.Interval = 400
        '
        'pnlPlayer
        '
        Me.pnlPlayer.BackgroundImage = CType(resources.GetObject("pnlPlayer.BackgroundImage"), System.Drawing.Image)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol100Off)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol20Off)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol40Off)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol60Off)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol80Off)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol100On)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol80On)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol60On)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol40On)
        Me.pnlPlayer.Controls.Add(Me.picNormalVol20On)
        Me.pnlPlayer.Controls.Add(Me.picProgressPeek)
        Me.pnlPlayer.Controls.Add(Me.picNormalNextDisabled)
        Me.pnlPlayer.Controls.Add(Me.picNormalStopUp)
        Me.pnlPlayer.Controls.Add(Me.picNormalPrevDisabled)
        Me.pnlPlayer.Controls.Add(Me.lblNormalTrackTime)
        Me.pnlPlayer.Controls.Add(Me.lblNormalTrackName)
        Me.pnlPlayer.Controls.Add(Me.lblNormalAlbumName)
        Me.pnlPlayer.Controls.Add(Me.picNormalPlayUp)
        Me.pnlPlayer.Controls.Add(Me.picNormalPlayDown)
        Me.pnlPlayer.Controls.Add(Me.picNormalPauseDown)
        Me.pnlPlayer.Controls.Add(Me.picNormalPauseUp)
        Me.pnlPlayer.Controls.Add(Me.picNormalStopDown)
        Me.pnlPlayer.Controls.Add(Me.picProgress)
        Me.pnlPlayer.Controls.Add(Me.picNormalPrevUp)
        Me.pnlPlayer.Controls.Add(Me.picNormalPrevDown)
        Me.pnlPlayer.Controls.Add(Me.picNormalNextUp)
        Me.pnlPlayer.Controls.Add(Me.picNormalNextDown)
        Me.pnlPlayer.Controls.Add(Me.PictureBox6)
        Me.pnlPlayer.Location = New System.Drawing.Point(649, 610)
        Me.pnlPlayer.Name = "pnlPlayer"
        Me.pnlPlayer.Size = New System.Drawing.Size(578, 107)
        Me.pnlPlayer.TabIndex = 254
        '
        'picNormalVol100Off
        '
        Me.picNormalVol100Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol100Off.BackgroundImage = CType(resources.GetObject("picNormalVol100Off.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol100Off.Location = New System.Drawing.Point(53, 37)
        Me.picNormalVol100Off.Name = "picNormalVol100Off"
        Me.picNormalVol100Off.Size = New System.Drawing.Size(7, 23)
        Me.picNormalVol100Off.TabIndex = 309
        Me.picNormalVol100Off.TabStop = False
        '
        'picNormalVol20Off
        '
        Me.picNormalVol20Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol20Off.BackgroundImage = CType(resources.GetObject("picNormalVol20Off.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol20Off.Location = New System.Drawing.Point(25, 52)
        Me.picNormalVol20Off.Name = "picNormalVol20Off"
        Me.picNormalVol20Off.Size = New System.Drawing.Size(6, 7)
        Me.picNormalVol20Off.TabIndex = 313
        Me.picNormalVol20Off.TabStop = False
        '
        'picNormalVol40Off
        '
        Me.picNormalVol40Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol40Off.BackgroundImage = CType(resources.GetObject("picNormalVol40Off.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol40Off.Location = New System.Drawing.Point(31, 49)
        Me.picNormalVol40Off.Name = "picNormalVol40Off"
        Me.picNormalVol40Off.Size = New System.Drawing.Size(6, 10)
        Me.picNormalVol40Off.TabIndex = 312
        Me.picNormalVol40Off.TabStop = False
        '
        'picNormalVol60Off
        '
        Me.picNormalVol60Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol60Off.BackgroundImage = CType(resources.GetObject("picNormalVol60Off.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol60Off.Location = New System.Drawing.Point(38, 47)
        Me.picNormalVol60Off.Name = "picNormalVol60Off"
        Me.picNormalVol60Off.Size = New System.Drawing.Size(6, 13)
        Me.picNormalVol60Off.TabIndex = 311
        Me.picNormalVol60Off.TabStop = False
        '
        'picNormalVol80Off
        '
        Me.picNormalVol80Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol80Off.BackgroundImage = CType(resources.GetObject("picNormalVol80Off.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol80Off.Location = New System.Drawing.Point(46, 42)
        Me.picNormalVol80Off.Name = "picNormalVol80Off"
        Me.picNormalVol80Off.Size = New System.Drawing.Size(6, 18)
        Me.picNormalVol80Off.TabIndex = 310
        Me.picNormalVol80Off.TabStop = False
        '
        'picNormalVol100On
        '
        Me.picNormalVol100On.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol100On.BackgroundImage = CType(resources.GetObject("picNormalVol100On.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol100On.Location = New System.Drawing.Point(52, 35)
        Me.picNormalVol100On.Name = "picNormalVol100On"
        Me.picNormalVol100On.Size = New System.Drawing.Size(9, 25)
        Me.picNormalVol100On.TabIndex = 304
        Me.picNormalVol100On.TabStop = False
        '
        'picNormalVol80On
        '
        Me.picNormalVol80On.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol80On.BackgroundImage = CType(resources.GetObject("picNormalVol80On.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol80On.Location = New System.Drawing.Point(45, 35)
        Me.picNormalVol80On.Name = "picNormalVol80On"
        Me.picNormalVol80On.Size = New System.Drawing.Size(8, 25)
        Me.picNormalVol80On.TabIndex = 305
        Me.picNormalVol80On.TabStop = False
        '
        'picNormalVol60On
        '
        Me.picNormalVol60On.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol60On.BackgroundImage = CType(resources.GetObject("picNormalVol60On.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol60On.Location = New System.Drawing.Point(37, 35)
        Me.picNormalVol60On.Name = "picNormalVol60On"
        Me.picNormalVol60On.Size = New System.Drawing.Size(7, 25)
        Me.picNormalVol60On.TabIndex = 306
        Me.picNormalVol60On.TabStop = False
        '
        'picNormalVol40On
        '
        Me.picNormalVol40On.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol40On.BackgroundImage = CType(resources.GetObject("picNormalVol40On.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol40On.Location = New System.Drawing.Point(31, 35)
        Me.picNormalVol40On.Name = "picNormalVol40On"
        Me.picNormalVol40On.Size = New System.Drawing.Size(6, 25)
        Me.picNormalVol40On.TabIndex = 307
        Me.picNormalVol40On.TabStop = False
        '
        'picNormalVol20On
        '
        Me.picNormalVol20On.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picNormalVol20On.BackgroundImage = CType(resources.GetObject("picNormalVol20On.BackgroundImage"), System.Drawing.Image)
        Me.picNormalVol20On.Location = New System.Drawing.Point(25, 35)
        Me.picNormalVol20On.Name = "picNormalVol20On"
        Me.picNormalVol20On.Size = New System.Drawing.Size(6, 25)
        Me.picNormalVol20On.TabIndex = 308
        Me.picNormalVol20On.TabStop = False
        '
        'lblNormalTrackTime
        '
        Me.lblNormalTrackTime.BackColor = System.Drawing.Color.Transparent
        Me.lblNormalTrackTime.ForeColor = System.Drawing.Color.White
        Me.lblNormalTrackTime.Location = New System.Drawing.Point(516, 46)
        Me.lblNormalTrackTime.Name = "lblNormalTrackTime"
        Me.lblNormalTrackTime.Size = New System.Drawing.Size(32, 16)
        Me.lblNormalTrackTime.TabIndex = 288
        Me.lblNormalTrackTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNormalTrackName
        '
        Me.lblNormalTrackName.BackColor = System.Drawing.Color.Transparent
        Me.lblNormalTrackName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalTrackName.ForeColor = System.Drawing.Color.White
        Me.lblNormalTrackName.Location = New System.Drawing.Point(92, 46)
        Me.lblNormalTrackName.Name = "lblNormalTrackName"
        Me.lblNormalTrackName.Size = New System.Drawing.Size(396, 14)
        Me.lblNormalTrackName.TabIndex = 287
        '
        'lblNormalAlbumName
        '
        Me.lblNormalAlbumName.BackColor = System.Drawing.Color.Transparent
        Me.lblNormalAlbumName.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalAlbumName.ForeColor = System.Drawing.Color.White
        Me.lblNormalAlbumName.Location = New System.Drawing.Point(80, 32)
        Me.lblNormalAlbumName.Name = "lblNormalAlbumName"
        Me.lblNormalAlbumName.Size = New System.Drawing.Size(456, 10)
        Me.lblNormalAlbumName.TabIndex = 286
        Me.lblNormalAlbumName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(560, 4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(9, 20)
        Me.PictureBox6.TabIndex = 268
        Me.PictureBox6.TabStop = False
        '
        'timerProgress
        '
        Me.timerProgress.Interval = 50
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(146, 384)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 32)
        Me.Label1.TabIndex = 269
        Me.Label1.Text = "LOADING........."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.SteelBlue
        Me.TreeView1.ForeColor = System.Drawing.Color.White
        Me.TreeView1.Location = New System.Drawing.Point(100, 73)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(260, 655)
        Me.TreeView1.TabIndex = 275
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.SteelBlue
        Me.ListView1.ForeColor = System.Drawing.Color.White
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.Location = New System.Drawing.Point(368, 73)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(280, 362)
        Me.ListView1.SmallImageList = Me.imglstIcons
        Me.ListView1.TabIndex = 276
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Location = New System.Drawing.Point(387, 486)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(242, 242)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 277
        Me.PictureBox8.TabStop = False
        '
        'picNextCover
        '
        Me.picNextCover.BackColor = System.Drawing.Color.SteelBlue
        Me.picNextCover.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picNextCover.Location = New System.Drawing.Point(998, 73)
        Me.picNextCover.Name = "picNextCover"
        Me.picNextCover.Size = New System.Drawing.Size(181, 181)
        Me.picNextCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNextCover.TabIndex = 278
        Me.picNextCover.TabStop = False
        '
        'clmArtist
        '
        Me.clmArtist.Text = "Artist"
        Me.clmArtist.Width = 210
        '
        'clmTrackName
        '
        Me.clmTrackName.Text = "Track Name"
        Me.clmTrackName.Width = 220
        '
        'clmDuration
        '
        Me.clmDuration.Text = "Duration"
        Me.clmDuration.Width = 55
        '
        'clmTrackPath
        '
        Me.clmTrackPath.Text = "TrackPath"
        Me.clmTrackPath.Width = 0
        '
        'clmCoverPath
        '
        Me.clmCoverPath.Text = "CoverPath"
        Me.clmCoverPath.Width = 0
        '
        'lvwPlaylist
        '
        Me.lvwPlaylist.BackColor = System.Drawing.Color.SteelBlue
        Me.lvwPlaylist.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwPlaylist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmArtist, Me.clmTrackName, Me.clmDuration, Me.clmTrackPath, Me.clmCoverPath})
        Me.lvwPlaylist.ForeColor = System.Drawing.Color.White
        Me.lvwPlaylist.FullRowSelect = True
        Me.lvwPlaylist.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwPlaylist.Location = New System.Drawing.Point(658, PLAYLIST_TOP)
        Me.lvwPlaylist.Name = "lvwPlaylist"
        Me.lvwPlaylist.Size = New System.Drawing.Size(503, 296)
        Me.lvwPlaylist.TabIndex = 73
        Me.lvwPlaylist.UseCompatibleStateImageBehavior = False
        Me.lvwPlaylist.View = System.Windows.Forms.View.Details
        '
        'picDummyPlaylist
        '
        Me.picDummyPlaylist.BackColor = System.Drawing.Color.SteelBlue
        Me.picDummyPlaylist.Location = New System.Drawing.Point(658, PLAYLIST_TOP)
        Me.picDummyPlaylist.Name = "picDummyPlaylist"
        Me.picDummyPlaylist.Size = New System.Drawing.Size(503, 296)
        Me.picDummyPlaylist.TabIndex = 281
        Me.picDummyPlaylist.TabStop = False
        '
        'lblRandomTracks
        '
        Me.lblRandomTracks.AutoSize = True
        Me.lblRandomTracks.BackColor = System.Drawing.Color.SteelBlue
        Me.lblRandomTracks.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandomTracks.ForeColor = System.Drawing.Color.White
        Me.lblRandomTracks.Location = New System.Drawing.Point(790, 443)
        Me.lblRandomTracks.Name = "lblRandomTracks"
        Me.lblRandomTracks.Size = New System.Drawing.Size(277, 24)
        Me.lblRandomTracks.TabIndex = 283
        Me.lblRandomTracks.Text = "Gathering Random Tracks...."
        '
        'picRandomAllOffUp
        '
        Me.picRandomAllOffUp.Image = CType(resources.GetObject("picRandomAllOffUp.Image"), System.Drawing.Image)
        Me.picRandomAllOffUp.Location = New System.Drawing.Point(1100, 269)
        Me.picRandomAllOffUp.Name = "picRandomAllOffUp"
        Me.picRandomAllOffUp.Size = New System.Drawing.Size(97, 21)
        Me.picRandomAllOffUp.TabIndex = 284
        Me.picRandomAllOffUp.TabStop = False
        '
        'picRandomAllOnDown
        '
        Me.picRandomAllOnDown.Image = CType(resources.GetObject("picRandomAllOnDown.Image"), System.Drawing.Image)
        Me.picRandomAllOnDown.Location = New System.Drawing.Point(1100, 269)
        Me.picRandomAllOnDown.Name = "picRandomAllOnDown"
        Me.picRandomAllOnDown.Size = New System.Drawing.Size(97, 21)
        Me.picRandomAllOnDown.TabIndex = 285
        Me.picRandomAllOnDown.TabStop = False
        '
        'picRandomAllOnUp
        '
        Me.picRandomAllOnUp.Image = CType(resources.GetObject("picRandomAllOnUp.Image"), System.Drawing.Image)
        Me.picRandomAllOnUp.Location = New System.Drawing.Point(1100, 269)
        Me.picRandomAllOnUp.Name = "picRandomAllOnUp"
        Me.picRandomAllOnUp.Size = New System.Drawing.Size(97, 21)
        Me.picRandomAllOnUp.TabIndex = 286
        Me.picRandomAllOnUp.TabStop = False
        '
        'picRandomAllOffDown
        '
        Me.picRandomAllOffDown.Image = CType(resources.GetObject("picRandomAllOffDown.Image"), System.Drawing.Image)
        Me.picRandomAllOffDown.Location = New System.Drawing.Point(1100, 269)
        Me.picRandomAllOffDown.Name = "picRandomAllOffDown"
        Me.picRandomAllOffDown.Size = New System.Drawing.Size(97, 21)
        Me.picRandomAllOffDown.TabIndex = 287
        Me.picRandomAllOffDown.TabStop = False
        '
        'fMediaBox
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1266, 831)
        Me.Controls.Add(Me.picRandomAllOffUp)
        Me.Controls.Add(Me.picNextCover)
        Me.Controls.Add(Me.picVideoOffUp)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.picRandomOffUp)
        Me.Controls.Add(Me.picRandomOffDown)
        Me.Controls.Add(Me.picRepeatOffUp)
        Me.Controls.Add(Me.picRepeatOnDown)
        Me.Controls.Add(Me.picMoveUpUp)
        Me.Controls.Add(Me.picRandomOnUp)
        Me.Controls.Add(Me.picRandomOnDown)
        Me.Controls.Add(Me.picRepeatOnUp)
        Me.Controls.Add(Me.pnlPlayer)
        Me.Controls.Add(Me.picMinimodeUp)
        Me.Controls.Add(Me.picMinimodeDown)
        Me.Controls.Add(Me.pnlMiniMode)
        Me.Controls.Add(Me.mediaPlayerObj)
        Me.Controls.Add(Me.lvwPlaylist)
        Me.Controls.Add(Me.picZ)
        Me.Controls.Add(Me.picY)
        Me.Controls.Add(Me.picX)
        Me.Controls.Add(Me.picW)
        Me.Controls.Add(Me.picV)
        Me.Controls.Add(Me.picU)
        Me.Controls.Add(Me.picT)
        Me.Controls.Add(Me.picS)
        Me.Controls.Add(Me.picR)
        Me.Controls.Add(Me.picQ)
        Me.Controls.Add(Me.picP)
        Me.Controls.Add(Me.picO)
        Me.Controls.Add(Me.picN)
        Me.Controls.Add(Me.picM)
        Me.Controls.Add(Me.picL)
        Me.Controls.Add(Me.picK)
        Me.Controls.Add(Me.picJ)
        Me.Controls.Add(Me.picI)
        Me.Controls.Add(Me.picH)
        Me.Controls.Add(Me.picG)
        Me.Controls.Add(Me.picF)
        Me.Controls.Add(Me.picE)
        Me.Controls.Add(Me.picD)
        Me.Controls.Add(Me.picC)
        Me.Controls.Add(Me.picB)
        Me.Controls.Add(Me.picA)
        Me.Controls.Add(Me.picHash)
        Me.Controls.Add(Me.picZDown)
        Me.Controls.Add(Me.picHashDown)
        Me.Controls.Add(Me.picADown)
        Me.Controls.Add(Me.picBDown)
        Me.Controls.Add(Me.picCDown)
        Me.Controls.Add(Me.picDDown)
        Me.Controls.Add(Me.picEDown)
        Me.Controls.Add(Me.picFDown)
        Me.Controls.Add(Me.picGDown)
        Me.Controls.Add(Me.picHDown)
        Me.Controls.Add(Me.picIDown)
        Me.Controls.Add(Me.picJDown)
        Me.Controls.Add(Me.picKDown)
        Me.Controls.Add(Me.picLDown)
        Me.Controls.Add(Me.picMDown)
        Me.Controls.Add(Me.picNDown)
        Me.Controls.Add(Me.picODown)
        Me.Controls.Add(Me.picPDown)
        Me.Controls.Add(Me.picQDown)
        Me.Controls.Add(Me.picRDown)
        Me.Controls.Add(Me.picSDown)
        Me.Controls.Add(Me.picTDown)
        Me.Controls.Add(Me.picUDown)
        Me.Controls.Add(Me.picVDown)
        Me.Controls.Add(Me.picWDown)
        Me.Controls.Add(Me.picXDown)
        Me.Controls.Add(Me.picYDown)
        Me.Controls.Add(Me.picAbout)
        Me.Controls.Add(Me.picQuickSearch)
        Me.Controls.Add(Me.picMoveDownUp)
        Me.Controls.Add(Me.picLoadPlaylistUp)
        Me.Controls.Add(Me.picSavePlaylistUp)
        Me.Controls.Add(Me.picSettings)
        Me.Controls.Add(Me.picMinimiseAll)
        Me.Controls.Add(Me.picMoveUpDown)
        Me.Controls.Add(Me.picAddToPlaylistUp)
        Me.Controls.Add(Me.picAddToPlaylistDown)
        Me.Controls.Add(Me.picRemoveAllUp)
        Me.Controls.Add(Me.picRemoveSelectedUp)
        Me.Controls.Add(Me.picCurrentCover)
        Me.Controls.Add(Me.lvwTracks)
        Me.Controls.Add(Me.picAlbumCover)
        Me.Controls.Add(Me.treeAlbums)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.picMinimiseAllDown)
        Me.Controls.Add(Me.picClose)
        Me.Controls.Add(Me.picCloseDown)
        Me.Controls.Add(Me.picSettingsDown)
        Me.Controls.Add(Me.picRemoveAllDown)
        Me.Controls.Add(Me.picRemoveSelectedDown)
        Me.Controls.Add(Me.picMaximiseDown)
        Me.Controls.Add(Me.picMinimiseDown)
        Me.Controls.Add(Me.picQuickSearchDown)
        Me.Controls.Add(Me.picAboutDown)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.picMoveDownDown)
        Me.Controls.Add(Me.picSavePlaylistDown)
        Me.Controls.Add(Me.picLoadPlaylistDown)
        Me.Controls.Add(Me.picVideoOffDown)
        Me.Controls.Add(Me.picVideoOnUp)
        Me.Controls.Add(Me.picRepeatOffDown)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.picDummyPlaylist)
        Me.Controls.Add(Me.lblRandomTracks)
        Me.Controls.Add(Me.picRandomAllOffDown)
        Me.Controls.Add(Me.picRandomAllOnUp)
        Me.Controls.Add(Me.picRandomAllOnDown)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMediaBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Veldatra Mediabox"
        CType(Me.picAlbumCover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRemoveAllUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mediaPlayerObj, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCurrentCover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRemoveSelectedUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAddToPlaylistUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAddToPlaylistDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMoveUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMoveDownUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimiseAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSavePlaylistUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLoadPlaylistUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCloseDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimiseAllDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSettingsDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRemoveAllDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRemoveSelectedDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLoadPlaylistDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSavePlaylistDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMaximiseDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimiseDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAbout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAboutDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRepeatOffUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimodeDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMinimodeUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCloseMini, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSwitchBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlaylistUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRepeatOffDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRepeatOnUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRepeatOnDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomOffUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomOffDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomOnDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomOnUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMoveUpUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMoveDownDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVideoOffDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVideoOnUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProgressPeek, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVideoOffUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPrevDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPrevDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPrevUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPlayUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPlayDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPauseUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalPauseDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalStopUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalStopDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalNextDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalNextDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalNextUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuickSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQuickSearchDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picZDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHashDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picADown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picJDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picODown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picXDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMiniMode.ResumeLayout(False)
        CType(Me.picVolOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStopUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlaylistDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStopDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSwitchBackDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMiniHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlayUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPauseDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPlayDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPauseUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNextUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNextDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNextDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrevUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrevDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrevDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCloseMiniDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVolOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPlayer.ResumeLayout(False)
        CType(Me.picNormalVol100Off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol20Off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol40Off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol60Off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol80Off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol100On, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol80On, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol60On, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol40On, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNormalVol20On, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNextCover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDummyPlaylist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomAllOffUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomAllOnDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomAllOnUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRandomAllOffDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

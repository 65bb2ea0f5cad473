' Stand-in for Windows Media Player's ActiveX control, which these machines do not have. It plays
' no sound and shows no video (a plain black area), but keeps the player's state: its playlist,
' current item, position and play state, and raises its events on the UI thread.
Imports Microsoft.MediaPlayer.Interop

Namespace AxMicrosoft.MediaPlayer.Interop

    Public Class _WMPOCXEvents_CurrentItemChangeEvent
    End Class

    Public Class _WMPOCXEvents_PlayStateChangeEvent
    End Class

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event CurrentItemChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_CurrentItemChangeEvent)
        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Private m_oCurrentMedia As IWMPMedia
        Private m_ePlayState As WMPPlayState = WMPPlayState.wmppsStopped
        ' Runs only while playing, to notice when the current item reaches its end.
        Private WithEvents m_oEndTimer As New System.Windows.Forms.Timer With {.Interval = 100}

        Public Property OcxState As AxHost.State
        Public Property currentPlaylist As IWMPPlaylist
        Public ReadOnly Property Ctlcontrols As IWMPControls
        Public ReadOnly Property settings As New IWMPSettings

        Public Sub New()
            BackColor = System.Drawing.Color.Black
            Ctlcontrols = New IWMPControls(Me)
            currentPlaylist = New IWMPPlaylist(Me)
        End Sub

        Public ReadOnly Property currentMedia As IWMPMedia
            Get
                Return m_oCurrentMedia
            End Get
        End Property

        Public ReadOnly Property playState As WMPPlayState
            Get
                Return m_ePlayState
            End Get
        End Property

        ' As in Windows Media Player: a new current playlist holding only this file replaces the
        ' old one, and its item becomes current.
        Public WriteOnly Property URL As String
            Set(ByVal value As String)
                currentPlaylist = New IWMPPlaylist(Me)
                currentPlaylist.appendItem(newMedia(value))
                MakeCurrent(currentPlaylist(0))
            End Set
        End Property

        Public Function newMedia(ByVal sURL As String) As IWMPMedia
            Return New IWMPMedia(sURL)
        End Function

        Public Function newPlaylist(ByVal sName As String, ByVal sURL As String) As IWMPPlaylist
            Return New IWMPPlaylist(Me)
        End Function

        Friend Sub MakeCurrent(ByVal oMedia As IWMPMedia)
            m_oCurrentMedia = oMedia
            Ctlcontrols.currentPosition = 0
            If oMedia IsNot Nothing Then RaiseEvent CurrentItemChange(Me, New _WMPOCXEvents_CurrentItemChangeEvent)
        End Sub

        Friend Sub SetPlayState(ByVal eState As WMPPlayState)
            If eState = m_ePlayState Then Return
            m_ePlayState = eState
            m_oEndTimer.Enabled = (eState = WMPPlayState.wmppsPlaying)
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent)
        End Sub

        ' At the end of an item with a known length: media ended, then the next item plays or, at
        ' the end of the list, the player stops.
        Private Sub m_oEndTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_oEndTimer.Tick
            Dim oNext As IWMPMedia

            If m_oCurrentMedia.duration <= 0 OrElse Ctlcontrols.currentPosition < m_oCurrentMedia.duration Then Return

            SetPlayState(WMPPlayState.wmppsMediaEnded)
            oNext = Ctlcontrols.Neighbour(1)
            If oNext Is Nothing Then
                Ctlcontrols.stop()
            Else
                MakeCurrent(oNext)
                SetPlayState(WMPPlayState.wmppsPlaying)
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then m_oEndTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

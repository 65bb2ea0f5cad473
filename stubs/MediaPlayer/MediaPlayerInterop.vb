' Stand-in for Windows Media Player's interop types (Microsoft.MediaPlayer.Interop), with only the
' members the program calls. Durations are read from the files through TagLibSharp.
Imports AxMicrosoft.MediaPlayer.Interop

Namespace Microsoft.MediaPlayer.Interop

    Public Enum WMPPlayState
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsMediaEnded = 8
    End Enum

    Public Class IWMPMedia

        Public ReadOnly Property sourceURL As String
        ' Seconds; 0 when the file's length cannot be read, as the real player reports it.
        Public ReadOnly Property duration As Double

        Friend Sub New(ByVal sURL As String)
            sourceURL = sURL
            Try
                Using oFile As TagLib.File = TagLib.File.Create(sURL)
                    duration = oFile.Properties.Duration.TotalSeconds
                End Using
            Catch ex As Exception
                duration = 0
            End Try
        End Sub

        Public ReadOnly Property durationString As String
            Get
                Dim iSeconds As Integer = CInt(Math.Floor(duration))
                Return (iSeconds \ 60).ToString("00") & ":" & (iSeconds Mod 60).ToString("00")
            End Get
        End Property

        ' Each newMedia call makes its own item, so a file added twice is two items.
        Public Function isIdentical(ByVal oOther As IWMPMedia) As Boolean
            Return oOther Is Me
        End Function

    End Class

    Public Class IWMPPlaylist

        Friend ReadOnly Items As New List(Of IWMPMedia)
        Private ReadOnly m_oPlayer As AxWindowsMediaPlayer

        Friend Sub New(ByVal oPlayer As AxWindowsMediaPlayer)
            m_oPlayer = oPlayer
        End Sub

        Default Public ReadOnly Property Item(ByVal lIndex As Integer) As IWMPMedia
            Get
                Return Items(lIndex)
            End Get
        End Property

        Public Sub appendItem(ByVal oMedia As IWMPMedia)
            Items.Add(oMedia)
        End Sub

        ' Removing the current item makes the one after it current (the first, after the last).
        Public Sub removeItem(ByVal oMedia As IWMPMedia)
            Dim iIndex As Integer = Items.IndexOf(oMedia)

            Items.RemoveAt(iIndex)
            If oMedia IsNot m_oPlayer.currentMedia Then Return
            If Items.Count = 0 Then
                clear()
            Else
                m_oPlayer.MakeCurrent(Items(iIndex Mod Items.Count))
            End If
        End Sub

        Public Sub moveItem(ByVal lOldIndex As Integer, ByVal lNewIndex As Integer)
            Dim oMedia As IWMPMedia = Items(lOldIndex)

            Items.RemoveAt(lOldIndex)
            Items.Insert(lNewIndex, oMedia)
        End Sub

        ' An empty list leaves the player stopped with no current item.
        Public Sub clear()
            Items.Clear()
            m_oPlayer.Ctlcontrols.stop()
            m_oPlayer.MakeCurrent(Nothing)
        End Sub

    End Class

    Public Class IWMPControls

        Private ReadOnly m_oPlayer As AxWindowsMediaPlayer
        Private ReadOnly m_oClock As New Stopwatch
        Private ReadOnly m_oRandom As New Random
        Private m_dStartPosition As Double

        Friend Sub New(ByVal oPlayer As AxWindowsMediaPlayer)
            m_oPlayer = oPlayer
        End Sub

        ' Seconds into the current item: it runs with real time while playing, and setting it seeks.
        Public Property currentPosition As Double
            Get
                Return m_dStartPosition + m_oClock.Elapsed.TotalSeconds
            End Get
            Set(ByVal value As Double)
                m_dStartPosition = value
                If m_oClock.IsRunning Then m_oClock.Restart() Else m_oClock.Reset()
            End Set
        End Property

        ' Plays the current item, or the first when there is none, or resumes after a pause.
        Public Sub play()
            If m_oPlayer.currentMedia Is Nothing Then
                If m_oPlayer.currentPlaylist.Items.Count = 0 Then Return
                m_oPlayer.MakeCurrent(m_oPlayer.currentPlaylist(0))
            End If
            m_oClock.Start()
            m_oPlayer.SetPlayState(WMPPlayState.wmppsPlaying)
        End Sub

        Public Sub pause()
            If m_oPlayer.playState <> WMPPlayState.wmppsPlaying Then Return
            m_oClock.Stop()
            m_oPlayer.SetPlayState(WMPPlayState.wmppsPaused)
        End Sub

        Public Sub [stop]()
            m_oClock.Stop()
            currentPosition = 0
            m_oPlayer.SetPlayState(WMPPlayState.wmppsStopped)
        End Sub

        Public Sub [next]()
            Dim oMedia As IWMPMedia = Neighbour(1)
            If oMedia IsNot Nothing Then m_oPlayer.MakeCurrent(oMedia)
        End Sub

        Public Sub previous()
            Dim oMedia As IWMPMedia = Neighbour(-1)
            If oMedia IsNot Nothing Then m_oPlayer.MakeCurrent(oMedia)
        End Sub

        Public Sub playItem(ByVal oMedia As IWMPMedia)
            m_oPlayer.MakeCurrent(oMedia)
            play()
        End Sub

        ' The item next or previous moves to: with shuffle on a random other item, else the
        ' neighbour, past either end only with loop on. Nothing when there is none.
        Friend Function Neighbour(ByVal iStep As Integer) As IWMPMedia
            Dim oItems As List(Of IWMPMedia) = m_oPlayer.currentPlaylist.Items
            Dim iIndex As Integer = oItems.IndexOf(m_oPlayer.currentMedia)

            If oItems.Count = 0 Then Return Nothing
            If m_oPlayer.settings.ShuffleOn Then
                If oItems.Count < 2 Then Return Nothing
                iIndex = (iIndex + 1 + m_oRandom.Next(oItems.Count - 1)) Mod oItems.Count
            Else
                iIndex += iStep
                If m_oPlayer.settings.LoopOn Then iIndex = (iIndex + oItems.Count) Mod oItems.Count
                If iIndex < 0 OrElse iIndex >= oItems.Count Then Return Nothing
            End If
            Return oItems(iIndex)
        End Function

    End Class

    Public Class IWMPSettings

        Public Property volume As Integer = 50
        Public Property mute As Boolean
        Friend ShuffleOn As Boolean
        Friend LoopOn As Boolean

        Public Sub setMode(ByVal sMode As String, ByVal bOn As Boolean)
            Select Case sMode
                Case "shuffle" : ShuffleOn = bOn
                Case "loop" : LoopOn = bOn
            End Select
        End Sub

    End Class

End Namespace

Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Xml

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user would: raises their controls' events, answers the dialogs they
''' open, and makes the music library and the settings they read.
''' </summary>
Public Module Driver

    Private ReadOnly m_lstAnswers As New List(Of Timer)
    ' The dialogs answered. Mono's finalizer fails on a dialog that was closed but not disposed.
    Private ReadOnly m_lstAnswered As New List(Of Form)
    Private ReadOnly m_lstFolders As New List(Of String)

    ' Raises a control's event (MouseDown, MouseUp, Click, DoubleClick, KeyDown, ...).
    Public Sub Raise(ByVal oControl As Control, ByVal sEvent As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = If(sEvent.StartsWith("Mouse"), New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0), EventArgs.Empty)
        GetType(Control).GetMethod("On" & sEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(oControl, {e})
    End Sub

    ' A press and release on a picture button.
    Public Sub Click(ByVal oControl As Control)
        Raise(oControl, "MouseDown")
        Raise(oControl, "MouseUp")
    End Sub

    ' Runs fAnswer on the next form of type T that opens, from inside its modal loop.
    Public Sub WhenShown(Of T As Form)(ByVal fAnswer As Action(Of T))
        WhenShown(Function(f) TypeOf f Is T, Sub(f) fAnswer(DirectCast(f, T)))
    End Sub

    Public Sub WhenShown(ByVal fIsIt As Func(Of Form, Boolean), ByVal fAnswer As Action(Of Form))
        Dim oTimer As New Timer With {.Interval = 50}
        AddHandler oTimer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.Visible AndAlso fIsIt(f) Then
                        oTimer.Stop()
                        m_lstAnswered.Add(f)
                        fAnswer(f)
                        Exit For
                    End If
                Next
            End Sub
        m_lstAnswers.Add(oTimer)
        oTimer.Start()
    End Sub

    ' Answers the next file or folder dialog: types the file name or picks the folder, then
    ' presses its Save, Open or OK button.
    Public Sub AnswerDialog(ByVal sPath As String)
        WhenShown(Function(f) f.GetType().Name = "DialogForm",
            Sub(f)
                For Each c As Control In f.Controls
                    If TypeOf c Is ComboBox AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = sPath
                    If c.GetType().Name = "FolderBrowserTreeView" Then PickFolder(DirectCast(c, TreeView), sPath)
                Next
                For Each c As Control In f.Controls
                    If TypeOf c Is Button AndAlso {"Save", "Open", "OK"}.Contains(c.Text) Then DirectCast(c, Button).PerformClick()
                Next
            End Sub)
    End Sub

    ' Opens Mono's folder tree from the desktop through "My Computer" down to the folder, and
    ' selects it.
    Private Sub PickFolder(ByVal tvFolders As TreeView, ByVal sPath As String)
        Dim oNode As TreeNode = tvFolders.Nodes(0)
        Do Until CObj(oNode).RealPath = sPath
            oNode.Expand()
            oNode = oNode.Nodes.Cast(Of TreeNode).Last(
                Function(n) CObj(n).RealPath = "MyComputer://" OrElse (sPath & "/").StartsWith(CObj(n).RealPath.TrimEnd("/"c) & "/"))
        Loop
        tvFolders.SelectedNode = oNode
    End Sub

    ' Answers the next message box, returning what it said when asked.
    Public Function AnswerMessage() As Func(Of String)
        Dim sMessage As String = Nothing
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f)
                sMessage = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                f.Close()
            End Sub)
        Return Function() sMessage
    End Function

    ' Lets the forms and the player's timers run for a while.
    Public Sub Pump(ByVal dSeconds As Double)
        Dim oClock As Stopwatch = Stopwatch.StartNew()
        Do While oClock.Elapsed.TotalSeconds < dSeconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Closes every form and drops the answers no dialog took.
    Public Sub CloseAll()
        For Each oTimer As Timer In m_lstAnswers
            oTimer.Dispose()
        Next
        m_lstAnswers.Clear()
        For Each f As Form In m_lstAnswered.Concat(Application.OpenForms.Cast(Of Form)).ToList()
            f.Dispose()
        Next
        m_lstAnswered.Clear()
        For Each sFolder As String In m_lstFolders
            Directory.Delete(sFolder, True)
        Next
        m_lstFolders.Clear()
    End Sub

    ' The settings file the program reads at start: here the test assembly's own .config file.
    Public ReadOnly Property SettingsFile As String
        Get
            Return AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        End Get
    End Property

    Public Function GetSetting(ByVal sKey As String) As String
        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(SettingsFile)
        Return xmlDoc.SelectSingleNode("/configuration/appSettings/add[@key='" & sKey & "']/@value").Value
    End Function

    Public Sub SetSetting(ByVal sKey As String, ByVal sValue As String)
        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(SettingsFile)
        xmlDoc.SelectSingleNode("/configuration/appSettings/add[@key='" & sKey & "']/@value").Value = sValue
        xmlDoc.Save(SettingsFile)
        ConfigurationManager.RefreshSection("appSettings")
        ' Mono's RefreshSection keeps the file it read first: drop its copy so the next read loads it.
        Dim oSystem As Object = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim oCopy As FieldInfo = oSystem.GetType().GetField("cfg", BindingFlags.Instance Or BindingFlags.NonPublic)
        If oCopy IsNot Nothing Then oCopy.SetValue(oSystem, Nothing)
    End Sub

    ' A new folder, deleted when the test ends.
    Public Function TempFolder() As String
        Dim sFolder As String = Path.Combine(Path.GetTempPath(), "mediabox-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(sFolder)
        m_lstFolders.Add(sFolder)
        Return sFolder
    End Function

    ' A music folder laid out as <root>\<letter>\<artist>\<album>\tracks, returned with the
    ' trailing "\" the settings give it:
    '   A\Abba\Gold: three tagged tracks of 1, 2 and 2 seconds and a red cover.jpg
    '   A\Aha\Hunting: an untagged track and a video clip; B\Blur\Parklife: one track; #: empty
    Public Function MakeLibrary() As String
        Dim sRoot As String = TempFolder()
        WriteTrack(sRoot & "/A/Abba/Gold/01 Dancing Queen.mp3", 1, "Dancing Queen", "Abba", "Gold")
        WriteTrack(sRoot & "/A/Abba/Gold/02 Waterloo.mp3", 2, "Waterloo", "Abba", "Gold")
        WriteTrack(sRoot & "/A/Abba/Gold/03 SOS.mp3", 2, "SOS", "Abba", "Gold")
        Using bmpCover As New Bitmap(8, 8)
            Graphics.FromImage(bmpCover).Clear(Color.Red)
            bmpCover.Save(sRoot & "/A/Abba/Gold/cover.jpg", Imaging.ImageFormat.Jpeg)
        End Using
        WriteTrack(sRoot & "/A/Aha/Hunting/01 Take On Me.mp3", 2)
        File.WriteAllBytes(sRoot & "/A/Aha/Hunting/02 Clip.avi", New Byte(99) {})
        WriteTrack(sRoot & "/B/Blur/Parklife/01 Girls.mp3", 2, "Girls & Boys", "Blur", "Parklife")
        Directory.CreateDirectory(sRoot & "/#")
        Return sRoot & "\"
    End Function

    ' An MP3 file of silent 128 kbit/s frames, with an ID3v1 tag when a title is given.
    Public Sub WriteTrack(ByVal sFile As String, ByVal iSeconds As Integer, Optional ByVal sTitle As String = Nothing,
                          Optional ByVal sArtist As String = "", Optional ByVal sAlbum As String = "")
        Dim lstBytes As New List(Of Byte)
        For iFrame As Integer = 1 To CInt(Math.Ceiling(iSeconds * 44100 / 1152))
            lstBytes.AddRange({&HFF, &HFB, &H90, 0})
            lstBytes.AddRange(New Byte(412) {})
        Next
        If sTitle IsNot Nothing Then
            lstBytes.AddRange(Encoding.ASCII.GetBytes("TAG"))
            For Each sField As String In {sTitle, sArtist, sAlbum}
                lstBytes.AddRange(Encoding.ASCII.GetBytes(sField.PadRight(30, Chr(0))))
            Next
            lstBytes.AddRange(New Byte(34) {})
        End If
        Directory.CreateDirectory(Path.GetDirectoryName(sFile))
        File.WriteAllBytes(sFile, lstBytes.ToArray())
    End Sub

    ' Starts the program's main window on that music folder, as its start does.
    Public Function OpenMainWindow(ByVal sLibrary As String) As fMediaBox
        SetSetting("MP3Path", sLibrary)
        SetSetting("PlaylistPath", sLibrary)
        SetSetting("AudioFileTypes", "mp3|wma|wav")
        SetSetting("VideoFileTypes", "mpg|mpeg|avi|asf")
        Dim f As New fMediaBox
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Selects an album (or artist) node of the tree shown for a letter, as a click on it does.
    Public Sub SelectNode(ByVal f As fMediaBox, ByVal sLetter As String, ByVal sArtist As String, Optional ByVal sAlbum As String = Nothing)
        Click(DirectCast(f.Controls("pic" & sLetter), PictureBox))
        Dim oNode As TreeNode = f.treeAlbums.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = sArtist)
        If sAlbum IsNot Nothing Then oNode = oNode.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = sAlbum)
        f.treeAlbums.SelectedNode = oNode
    End Sub

    ' Plays the whole Abba album, by a double click on its cover.
    Public Function OpenWithAlbum() As fMediaBox
        Dim f As fMediaBox = OpenMainWindow(MakeLibrary())
        SelectNode(f, "A", "Abba", "Gold")
        Raise(f.picAlbumCover, "DoubleClick")
        Return f
    End Function

    ' The playlist row shown as the current track.
    Public Function CurrentRow(ByVal f As fMediaBox) As Integer
        Return f.lvwPlaylist.Items.Cast(Of ListViewItem).Single(Function(r) r.Font.Bold).Index
    End Function

    ' The playlist's rows, a line each with its columns.
    Public Function Rows(ByVal f As fMediaBox) As String()
        Return f.lvwPlaylist.Items.Cast(Of ListViewItem).Select(
            Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))).ToArray()
    End Function

    ' True when the player's playlist holds the playlist's tracks in the same order.
    Public Function InStep(ByVal f As fMediaBox) As Boolean
        Return f.lvwPlaylist.Items.Cast(Of ListViewItem).All(
            Function(r) f.mediaPlayerObj.currentPlaylist(r.Index).sourceURL = r.SubItems(3).Text)
    End Function

    Public Function PlayState(ByVal f As fMediaBox) As Microsoft.MediaPlayer.Interop.WMPPlayState
        Return f.mediaPlayerObj.playState
    End Function

End Module

''' <summary>
''' Each test starts with no form open and leaves none behind.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

End Class

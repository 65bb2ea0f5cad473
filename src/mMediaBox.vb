''' <summary>
''' The running settings, read from the program's .config file at start and updated by fSettings,
''' and the helpers the forms share.
''' </summary>
Public Module mMediaBox

    ' The music and playlist folders, each ending with "\".
    Public gMP3Path As String
    Public gPlaylistPath As String

    ' The playable file types as the .config file holds them, e.g. "mp3|wma|wav", and split.
    Public gAudioFileTypes As String
    Public gVideoFileTypes As String
    Public saAudioFileTypes() As String
    Public saVideoFileTypes() As String
    Public saAllFileTypes() As String

    ''*********************
    ''* Let the user pick a folder. Returns its path without a trailing "\", or "" when cancelled.
    ''*********************
    Public Function BrowseForFolder(ByVal hWnd As Integer, ByVal sTitle As String) As String

        Dim dlgFolder As New FolderBrowserDialog

        dlgFolder.Description = sTitle
        If dlgFolder.ShowDialog(Control.FromHandle(New IntPtr(hWnd))) = DialogResult.OK Then
            BrowseForFolder = dlgFolder.SelectedPath.TrimEnd("\"c)
        Else
            BrowseForFolder = ""
        End If

    End Function

    ''*********************
    ''* The program's own file path: with ".config" added it names the settings file read at start.
    ''*********************
    Public Function GetProgramPath() As String

        Dim sConfigFile As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile

        GetProgramPath = Left(sConfigFile, Len(sConfigFile) - Len(".config"))

    End Function

End Module

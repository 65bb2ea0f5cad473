Imports System.IO
Imports System.Text

''' <summary>
''' The ID3v1 tag of an MP3 file: the last 128 bytes, starting "TAG", then the title, artist and
''' album in 30 bytes each. A file without a tag gives empty strings.
''' </summary>
Public Class MP3ID3v1

    Public Title As String = ""
    Public Artist As String = ""
    Public Album As String = ""

    Public Sub New(ByVal sFileName As String)

        Dim bTag(127) As Byte

        Using fsTrack As FileStream = File.OpenRead(sFileName)
            If fsTrack.Length < bTag.Length Then Exit Sub
            fsTrack.Seek(-bTag.Length, SeekOrigin.End)
            fsTrack.Read(bTag, 0, bTag.Length)
        End Using

        If Encoding.ASCII.GetString(bTag, 0, 3) = "TAG" Then
            Title = GetTagField(bTag, 3)
            Artist = GetTagField(bTag, 33)
            Album = GetTagField(bTag, 63)
        End If

    End Sub

    ' A field is Latin-1 text padded with nulls or spaces.
    Private Function GetTagField(ByVal bTag() As Byte, ByVal iStart As Integer) As String
        Return Encoding.GetEncoding("iso-8859-1").GetString(bTag, iStart, 30).Split(Chr(0))(0).TrimEnd()
    End Function

End Class
